Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'belvifen_ac_spinh_tip
        '
        Me.belvifen_ac_spinh_tip.AutoSize = True
        Me.belvifen_ac_spinh_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_spinh_tip.Location = New System.Drawing.Point(129, 25)
        Me.belvifen_ac_spinh_tip.Name = "belvifen_ac_spinh_tip"
        Me.belvifen_ac_spinh_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_spinh_tip.TabIndex = 17
        Me.belvifen_ac_spinh_tip.Text = "[?]"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "MAX угол поворота"
        '
        'belvifen_ac_spinh_bansay
        '
        Me.belvifen_ac_spinh_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_spinh_bansay.FormattingEnabled = True
        Me.belvifen_ac_spinh_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_spinh_bansay.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_spinh_bansay.Name = "belvifen_ac_spinh_bansay"
        Me.belvifen_ac_spinh_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_spinh_bansay.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Оповещение"
        '
        'belvifen_ac_spinh_bantype
        '
        Me.belvifen_ac_spinh_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_spinh_bantype.FormattingEnabled = True
        Me.belvifen_ac_spinh_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_spinh_bantype.Location = New System.Drawing.Point(185, 152)
        Me.belvifen_ac_spinh_bantype.Name = "belvifen_ac_spinh_bantype"
        Me.belvifen_ac_spinh_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_spinh_bantype.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Тип наказания"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(126, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Обнаружение SpinHack"
        '
        'belvifen_ac_spinh
        '
        Me.belvifen_ac_spinh.AutoSize = True
        Me.belvifen_ac_spinh.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_spinh.Name = "belvifen_ac_spinh"
        Me.belvifen_ac_spinh.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_spinh.TabIndex = 2
        Me.belvifen_ac_spinh.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 103)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Длительность наказания"
        '
        'belvifen_ac_spinh_bantime
        '
        Me.belvifen_ac_spinh_bantime.Location = New System.Drawing.Point(185, 101)
        Me.belvifen_ac_spinh_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_spinh_bantime.Name = "belvifen_ac_spinh_bantime"
        Me.belvifen_ac_spinh_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_spinh_bantime.TabIndex = 1
        Me.belvifen_ac_spinh_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        '
        'belvifen_ac_spinh_maxangle
        '
        Me.belvifen_ac_spinh_maxangle.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_spinh_maxangle.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.belvifen_ac_spinh_maxangle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_spinh_maxangle.Name = "belvifen_ac_spinh_maxangle"
        Me.belvifen_ac_spinh_maxangle.Size = New System.Drawing.Size(46, 20)
        Me.belvifen_ac_spinh_maxangle.TabIndex = 1
        Me.belvifen_ac_spinh_maxangle.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "MAX кол-во предупреждений"
        '
        'belvifen_ac_spinh_maxdetect
        '
        Me.belvifen_ac_spinh_maxdetect.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_spinh_maxdetect.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_spinh_maxdetect.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_spinh_maxdetect.Name = "belvifen_ac_spinh_maxdetect"
        Me.belvifen_ac_spinh_maxdetect.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_spinh_maxdetect.TabIndex = 1
        Me.belvifen_ac_spinh_maxdetect.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SHGroup)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(400, 243)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "SpeedHack"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SHGroup
        '
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_secdist_tip)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_maxoffence_tip)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_warn_tip)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_tip)
        Me.SHGroup.Controls.Add(Me.Label26)
        Me.SHGroup.Controls.Add(Me.Label20)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_bansay)
        Me.SHGroup.Controls.Add(Me.Label21)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_bantype)
        Me.SHGroup.Controls.Add(Me.Label22)
        Me.SHGroup.Controls.Add(Me.Label23)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh)
        Me.SHGroup.Controls.Add(Me.Label24)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_bantime)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_secdist)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_maxoffence)
        Me.SHGroup.Controls.Add(Me.Label25)
        Me.SHGroup.Controls.Add(Me.belvifen_ac_sh_warn)
        Me.SHGroup.Location = New System.Drawing.Point(6, 6)
        Me.SHGroup.Name = "SHGroup"
        Me.SHGroup.Size = New System.Drawing.Size(390, 208)
        Me.SHGroup.TabIndex = 4
        Me.SHGroup.TabStop = False
        Me.SHGroup.Text = "Конфигурация модуля SpeedHack Detect"
        '
        'belvifen_ac_sh_secdist_tip
        '
        Me.belvifen_ac_sh_secdist_tip.AutoSize = True
        Me.belvifen_ac_sh_secdist_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_sh_secdist_tip.Location = New System.Drawing.Point(99, 77)
        Me.belvifen_ac_sh_secdist_tip.Name = "belvifen_ac_sh_secdist_tip"
        Me.belvifen_ac_sh_secdist_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_sh_secdist_tip.TabIndex = 18
        Me.belvifen_ac_sh_secdist_tip.Text = "[?]"
        '
        'belvifen_ac_sh_maxoffence_tip
        '
        Me.belvifen_ac_sh_maxoffence_tip.AutoSize = True
        Me.belvifen_ac_sh_maxoffence_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_sh_maxoffence_tip.Location = New System.Drawing.Point(147, 103)
        Me.belvifen_ac_sh_maxoffence_tip.Name = "belvifen_ac_sh_maxoffence_tip"
        Me.belvifen_ac_sh_maxoffence_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_sh_maxoffence_tip.TabIndex = 18
        Me.belvifen_ac_sh_maxoffence_tip.Text = "[?]"
        '
        'belvifen_ac_sh_warn_tip
        '
        Me.belvifen_ac_sh_warn_tip.AutoSize = True
        Me.belvifen_ac_sh_warn_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_sh_warn_tip.Location = New System.Drawing.Point(158, 51)
        Me.belvifen_ac_sh_warn_tip.Name = "belvifen_ac_sh_warn_tip"
        Me.belvifen_ac_sh_warn_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_sh_warn_tip.TabIndex = 18
        Me.belvifen_ac_sh_warn_tip.Text = "[?]"
        '
        'belvifen_ac_sh_tip
        '
        Me.belvifen_ac_sh_tip.AutoSize = True
        Me.belvifen_ac_sh_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_sh_tip.Location = New System.Drawing.Point(141, 25)
        Me.belvifen_ac_sh_tip.Name = "belvifen_ac_sh_tip"
        Me.belvifen_ac_sh_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_sh_tip.TabIndex = 18
        Me.belvifen_ac_sh_tip.Text = "[?]"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 77)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Предел скорости"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 103)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(143, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Лимит до предупреждения"
        '
        'belvifen_ac_sh_bansay
        '
        Me.belvifen_ac_sh_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_sh_bansay.FormattingEnabled = True
        Me.belvifen_ac_sh_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_sh_bansay.Location = New System.Drawing.Point(185, 151)
        Me.belvifen_ac_sh_bansay.Name = "belvifen_ac_sh_bansay"
        Me.belvifen_ac_sh_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_sh_bansay.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 154)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Оповещение"
        '
        'belvifen_ac_sh_bantype
        '
        Me.belvifen_ac_sh_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_sh_bantype.FormattingEnabled = True
        Me.belvifen_ac_sh_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_sh_bantype.Location = New System.Drawing.Point(185, 177)
        Me.belvifen_ac_sh_bantype.Name = "belvifen_ac_sh_bantype"
        Me.belvifen_ac_sh_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_sh_bantype.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 180)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Тип наказания"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Обнаружение SpeedHack"
        '
        'belvifen_ac_sh
        '
        Me.belvifen_ac_sh.AutoSize = True
        Me.belvifen_ac_sh.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_sh.Name = "belvifen_ac_sh"
        Me.belvifen_ac_sh.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_sh.TabIndex = 2
        Me.belvifen_ac_sh.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(137, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Длительность наказания"
        '
        'belvifen_ac_sh_bantime
        '
        Me.belvifen_ac_sh_bantime.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_sh_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_sh_bantime.Name = "belvifen_ac_sh_bantime"
        Me.belvifen_ac_sh_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_sh_bantime.TabIndex = 1
        Me.belvifen_ac_sh_bantime.Value = New Decimal(New Integer() {43200, 0, 0, 0})
        '
        'belvifen_ac_sh_secdist
        '
        Me.belvifen_ac_sh_secdist.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_sh_secdist.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.belvifen_ac_sh_secdist.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_sh_secdist.Name = "belvifen_ac_sh_secdist"
        Me.belvifen_ac_sh_secdist.Size = New System.Drawing.Size(46, 20)
        Me.belvifen_ac_sh_secdist.TabIndex = 1
        Me.belvifen_ac_sh_secdist.Value = New Decimal(New Integer() {320, 0, 0, 0})
        '
        'belvifen_ac_sh_maxoffence
        '
        Me.belvifen_ac_sh_maxoffence.Location = New System.Drawing.Point(185, 101)
        Me.belvifen_ac_sh_maxoffence.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.belvifen_ac_sh_maxoffence.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_sh_maxoffence.Name = "belvifen_ac_sh_maxoffence"
        Me.belvifen_ac_sh_maxoffence.Size = New System.Drawing.Size(46, 20)
        Me.belvifen_ac_sh_maxoffence.TabIndex = 1
        Me.belvifen_ac_sh_maxoffence.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(154, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "MAX кол-во предупреждений"
        '
        'belvifen_ac_sh_warn
        '
        Me.belvifen_ac_sh_warn.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_sh_warn.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_sh_warn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_sh_warn.Name = "belvifen_ac_sh_warn"
        Me.belvifen_ac_sh_warn.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_sh_warn.TabIndex = 1
        Me.belvifen_ac_sh_warn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(400, 243)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Name Spam"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_timerdown_tip)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_maxchanges_tip)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_tip)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_bansay)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_bantype)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_bantime)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_timerdown)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.belvifen_ac_ns_maxchanges)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(390, 183)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Конфигурация модуля Name Spam Detect"
        '
        'belvifen_ac_ns_timerdown_tip
        '
        Me.belvifen_ac_ns_timerdown_tip.AutoSize = True
        Me.belvifen_ac_ns_timerdown_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ns_timerdown_tip.Location = New System.Drawing.Point(157, 77)
        Me.belvifen_ac_ns_timerdown_tip.Name = "belvifen_ac_ns_timerdown_tip"
        Me.belvifen_ac_ns_timerdown_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ns_timerdown_tip.TabIndex = 19
        Me.belvifen_ac_ns_timerdown_tip.Text = "[?]"
        '
        'belvifen_ac_ns_maxchanges_tip
        '
        Me.belvifen_ac_ns_maxchanges_tip.AutoSize = True
        Me.belvifen_ac_ns_maxchanges_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ns_maxchanges_tip.Location = New System.Drawing.Point(126, 51)
        Me.belvifen_ac_ns_maxchanges_tip.Name = "belvifen_ac_ns_maxchanges_tip"
        Me.belvifen_ac_ns_maxchanges_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ns_maxchanges_tip.TabIndex = 19
        Me.belvifen_ac_ns_maxchanges_tip.Text = "[?]"
        '
        'belvifen_ac_ns_tip
        '
        Me.belvifen_ac_ns_tip.AutoSize = True
        Me.belvifen_ac_ns_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ns_tip.Location = New System.Drawing.Point(141, 25)
        Me.belvifen_ac_ns_tip.Name = "belvifen_ac_ns_tip"
        Me.belvifen_ac_ns_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ns_tip.TabIndex = 19
        Me.belvifen_ac_ns_tip.Text = "[?]"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 77)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(153, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Понижение предупреждения"
        '
        'belvifen_ac_ns_bansay
        '
        Me.belvifen_ac_ns_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ns_bansay.FormattingEnabled = True
        Me.belvifen_ac_ns_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_ns_bansay.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_ns_bansay.Name = "belvifen_ac_ns_bansay"
        Me.belvifen_ac_ns_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_ns_bansay.TabIndex = 7
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 129)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 13)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Оповещение"
        '
        'belvifen_ac_ns_bantype
        '
        Me.belvifen_ac_ns_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ns_bantype.FormattingEnabled = True
        Me.belvifen_ac_ns_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_ns_bantype.Location = New System.Drawing.Point(185, 152)
        Me.belvifen_ac_ns_bantype.Name = "belvifen_ac_ns_bantype"
        Me.belvifen_ac_ns_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_ns_bantype.TabIndex = 5
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 155)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 13)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "Тип наказания"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 25)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(137, 13)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "Обнаружение Name Spam"
        '
        'belvifen_ac_ns
        '
        Me.belvifen_ac_ns.AutoSize = True
        Me.belvifen_ac_ns.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_ns.Name = "belvifen_ac_ns"
        Me.belvifen_ac_ns.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_ns.TabIndex = 2
        Me.belvifen_ac_ns.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 103)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(137, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Длительность наказания"
        '
        'belvifen_ac_ns_bantime
        '
        Me.belvifen_ac_ns_bantime.Location = New System.Drawing.Point(185, 101)
        Me.belvifen_ac_ns_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_ns_bantime.Name = "belvifen_ac_ns_bantime"
        Me.belvifen_ac_ns_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_ns_bantime.TabIndex = 1
        Me.belvifen_ac_ns_bantime.Value = New Decimal(New Integer() {1440, 0, 0, 0})
        '
        'belvifen_ac_ns_timerdown
        '
        Me.belvifen_ac_ns_timerdown.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_ns_timerdown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.belvifen_ac_ns_timerdown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_ns_timerdown.Name = "belvifen_ac_ns_timerdown"
        Me.belvifen_ac_ns_timerdown.Size = New System.Drawing.Size(40, 20)
        Me.belvifen_ac_ns_timerdown.TabIndex = 1
        Me.belvifen_ac_ns_timerdown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 51)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(122, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "MAX кол-во смен ника"
        '
        'belvifen_ac_ns_maxchanges
        '
        Me.belvifen_ac_ns_maxchanges.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_ns_maxchanges.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_ns_maxchanges.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_ns_maxchanges.Name = "belvifen_ac_ns_maxchanges"
        Me.belvifen_ac_ns_maxchanges.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_ns_maxchanges.TabIndex = 1
        Me.belvifen_ac_ns_maxchanges.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(400, 243)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "C-D Hack"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_detect_tip)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_myacdetect_tip)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_tip)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_myacdetect)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_detect)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_bansay)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_bantype)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.belvifen_ac_cdhack_bantime)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(390, 183)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Конфигурация модуля C-D Hack Detect"
        '
        'belvifen_ac_cdhack_detect_tip
        '
        Me.belvifen_ac_cdhack_detect_tip.AutoSize = True
        Me.belvifen_ac_cdhack_detect_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cdhack_detect_tip.Location = New System.Drawing.Point(113, 77)
        Me.belvifen_ac_cdhack_detect_tip.Name = "belvifen_ac_cdhack_detect_tip"
        Me.belvifen_ac_cdhack_detect_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cdhack_detect_tip.TabIndex = 17
        Me.belvifen_ac_cdhack_detect_tip.Text = "[?]"
        '
        'belvifen_ac_cdhack_myacdetect_tip
        '
        Me.belvifen_ac_cdhack_myacdetect_tip.AutoSize = True
        Me.belvifen_ac_cdhack_myacdetect_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cdhack_myacdetect_tip.Location = New System.Drawing.Point(163, 50)
        Me.belvifen_ac_cdhack_myacdetect_tip.Name = "belvifen_ac_cdhack_myacdetect_tip"
        Me.belvifen_ac_cdhack_myacdetect_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cdhack_myacdetect_tip.TabIndex = 17
        Me.belvifen_ac_cdhack_myacdetect_tip.Text = "[?]"
        '
        'belvifen_ac_cdhack_tip
        '
        Me.belvifen_ac_cdhack_tip.AutoSize = True
        Me.belvifen_ac_cdhack_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cdhack_tip.Location = New System.Drawing.Point(130, 25)
        Me.belvifen_ac_cdhack_tip.Name = "belvifen_ac_cdhack_tip"
        Me.belvifen_ac_cdhack_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cdhack_tip.TabIndex = 17
        Me.belvifen_ac_cdhack_tip.Text = "[?]"
        '
        'belvifen_ac_cdhack_myacdetect
        '
        Me.belvifen_ac_cdhack_myacdetect.AutoSize = True
        Me.belvifen_ac_cdhack_myacdetect.Location = New System.Drawing.Point(185, 50)
        Me.belvifen_ac_cdhack_myacdetect.Name = "belvifen_ac_cdhack_myacdetect"
        Me.belvifen_ac_cdhack_myacdetect.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cdhack_myacdetect.TabIndex = 9
        Me.belvifen_ac_cdhack_myacdetect.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Проверка наличия myAC Client"
        '
        'belvifen_ac_cdhack_detect
        '
        Me.belvifen_ac_cdhack_detect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cdhack_detect.FormattingEnabled = True
        Me.belvifen_ac_cdhack_detect.Items.AddRange(New Object() {"Новый", "Старый", "Мульти-проверка"})
        Me.belvifen_ac_cdhack_detect.Location = New System.Drawing.Point(185, 74)
        Me.belvifen_ac_cdhack_detect.Name = "belvifen_ac_cdhack_detect"
        Me.belvifen_ac_cdhack_detect.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_cdhack_detect.TabIndex = 7
        '
        'belvifen_ac_cdhack_bansay
        '
        Me.belvifen_ac_cdhack_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cdhack_bansay.FormattingEnabled = True
        Me.belvifen_ac_cdhack_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cdhack_bansay.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_cdhack_bansay.Name = "belvifen_ac_cdhack_bansay"
        Me.belvifen_ac_cdhack_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_cdhack_bansay.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Оповещение"
        '
        'belvifen_ac_cdhack_bantype
        '
        Me.belvifen_ac_cdhack_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cdhack_bantype.FormattingEnabled = True
        Me.belvifen_ac_cdhack_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cdhack_bantype.Location = New System.Drawing.Point(185, 152)
        Me.belvifen_ac_cdhack_bantype.Name = "belvifen_ac_cdhack_bantype"
        Me.belvifen_ac_cdhack_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_cdhack_bantype.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Тип наказания"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Обнаружение C-D Hack"
        '
        'belvifen_ac_cdhack
        '
        Me.belvifen_ac_cdhack.AutoSize = True
        Me.belvifen_ac_cdhack.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_cdhack.Name = "belvifen_ac_cdhack"
        Me.belvifen_ac_cdhack.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cdhack.TabIndex = 2
        Me.belvifen_ac_cdhack.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 103)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(137, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Длительность наказания"
        '
        'belvifen_ac_cdhack_bantime
        '
        Me.belvifen_ac_cdhack_bantime.Location = New System.Drawing.Point(185, 101)
        Me.belvifen_ac_cdhack_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cdhack_bantime.Name = "belvifen_ac_cdhack_bantime"
        Me.belvifen_ac_cdhack_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cdhack_bantime.TabIndex = 1
        Me.belvifen_ac_cdhack_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Метод обнаружения"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(400, 243)
        Me.TabPage6.TabIndex = 14
        Me.TabPage6.Text = "FighterFX"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_detect_tip)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_tip)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_detect)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_bansay)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_bantype)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.belvifen_ac_ffx_bantime)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(390, 156)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Конфигурация модуля FighterFX Detect"
        '
        'belvifen_ac_ffx_detect_tip
        '
        Me.belvifen_ac_ffx_detect_tip.AutoSize = True
        Me.belvifen_ac_ffx_detect_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ffx_detect_tip.Location = New System.Drawing.Point(114, 51)
        Me.belvifen_ac_ffx_detect_tip.Name = "belvifen_ac_ffx_detect_tip"
        Me.belvifen_ac_ffx_detect_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ffx_detect_tip.TabIndex = 18
        Me.belvifen_ac_ffx_detect_tip.Text = "[?]"
        '
        'belvifen_ac_ffx_tip
        '
        Me.belvifen_ac_ffx_tip.AutoSize = True
        Me.belvifen_ac_ffx_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ffx_tip.Location = New System.Drawing.Point(130, 25)
        Me.belvifen_ac_ffx_tip.Name = "belvifen_ac_ffx_tip"
        Me.belvifen_ac_ffx_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ffx_tip.TabIndex = 18
        Me.belvifen_ac_ffx_tip.Text = "[?]"
        '
        'belvifen_ac_ffx_detect
        '
        Me.belvifen_ac_ffx_detect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ffx_detect.FormattingEnabled = True
        Me.belvifen_ac_ffx_detect.Items.AddRange(New Object() {"Новый", "Старый", "Мульти-проверка"})
        Me.belvifen_ac_ffx_detect.Location = New System.Drawing.Point(185, 48)
        Me.belvifen_ac_ffx_detect.Name = "belvifen_ac_ffx_detect"
        Me.belvifen_ac_ffx_detect.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_ffx_detect.TabIndex = 7
        '
        'belvifen_ac_ffx_bansay
        '
        Me.belvifen_ac_ffx_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ffx_bansay.FormattingEnabled = True
        Me.belvifen_ac_ffx_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_ffx_bansay.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_ffx_bansay.Name = "belvifen_ac_ffx_bansay"
        Me.belvifen_ac_ffx_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_ffx_bansay.TabIndex = 7
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 103)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(72, 13)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "Оповещение"
        '
        'belvifen_ac_ffx_bantype
        '
        Me.belvifen_ac_ffx_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ffx_bantype.FormattingEnabled = True
        Me.belvifen_ac_ffx_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_ffx_bantype.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_ffx_bantype.Name = "belvifen_ac_ffx_bantype"
        Me.belvifen_ac_ffx_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_ffx_bantype.TabIndex = 5
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 129)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(83, 13)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "Тип наказания"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(124, 13)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "Обнаружение FighterFX"
        '
        'belvifen_ac_ffx
        '
        Me.belvifen_ac_ffx.AutoSize = True
        Me.belvifen_ac_ffx.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_ffx.Name = "belvifen_ac_ffx"
        Me.belvifen_ac_ffx.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_ffx.TabIndex = 2
        Me.belvifen_ac_ffx.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 77)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(137, 13)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Длительность наказания"
        '
        'belvifen_ac_ffx_bantime
        '
        Me.belvifen_ac_ffx_bantime.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_ffx_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_ffx_bantime.Name = "belvifen_ac_ffx_bantime"
        Me.belvifen_ac_ffx_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_ffx_bantime.TabIndex = 1
        Me.belvifen_ac_ffx_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(109, 13)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Метод обнаружения"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox6)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(400, 243)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "Cheat List"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist_tip)
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist_bansay)
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist_dpcompat)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist_bantype)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.belvifen_ac_cheatlist_bantime)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(390, 135)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Конфигурация модуля Cheats List"
        '
        'belvifen_ac_cheatlist_tip
        '
        Me.belvifen_ac_cheatlist_tip.AutoSize = True
        Me.belvifen_ac_cheatlist_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_cheatlist_tip.Location = New System.Drawing.Point(117, 25)
        Me.belvifen_ac_cheatlist_tip.Name = "belvifen_ac_cheatlist_tip"
        Me.belvifen_ac_cheatlist_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_cheatlist_tip.TabIndex = 19
        Me.belvifen_ac_cheatlist_tip.Text = "[?]"
        '
        'belvifen_ac_cheatlist_bansay
        '
        Me.belvifen_ac_cheatlist_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatlist_bansay.FormattingEnabled = True
        Me.belvifen_ac_cheatlist_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_cheatlist_bansay.Location = New System.Drawing.Point(185, 74)
        Me.belvifen_ac_cheatlist_bansay.Name = "belvifen_ac_cheatlist_bansay"
        Me.belvifen_ac_cheatlist_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_cheatlist_bansay.TabIndex = 7
        '
        'belvifen_ac_cheatlist_dpcompat
        '
        Me.belvifen_ac_cheatlist_dpcompat.Location = New System.Drawing.Point(245, 20)
        Me.belvifen_ac_cheatlist_dpcompat.Name = "belvifen_ac_cheatlist_dpcompat"
        Me.belvifen_ac_cheatlist_dpcompat.Size = New System.Drawing.Size(118, 23)
        Me.belvifen_ac_cheatlist_dpcompat.TabIndex = 22
        Me.belvifen_ac_cheatlist_dpcompat.Text = "Совместить с dproto"
        Me.belvifen_ac_cheatlist_dpcompat.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 77)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Оповещение"
        '
        'belvifen_ac_cheatlist_bantype
        '
        Me.belvifen_ac_cheatlist_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_cheatlist_bantype.FormattingEnabled = True
        Me.belvifen_ac_cheatlist_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_cheatlist_bantype.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_cheatlist_bantype.Name = "belvifen_ac_cheatlist_bantype"
        Me.belvifen_ac_cheatlist_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_cheatlist_bantype.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 103)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Тип наказания"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 13)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Обнаружение Cheats"
        '
        'belvifen_ac_cheatlist
        '
        Me.belvifen_ac_cheatlist.AutoSize = True
        Me.belvifen_ac_cheatlist.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_cheatlist.Name = "belvifen_ac_cheatlist"
        Me.belvifen_ac_cheatlist.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_cheatlist.TabIndex = 2
        Me.belvifen_ac_cheatlist.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(137, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Длительность наказания"
        '
        'belvifen_ac_cheatlist_bantime
        '
        Me.belvifen_ac_cheatlist_bantime.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_cheatlist_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_cheatlist_bantime.Name = "belvifen_ac_cheatlist_bantime"
        Me.belvifen_ac_cheatlist_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_cheatlist_bantime.TabIndex = 1
        Me.belvifen_ac_cheatlist_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox7)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(400, 243)
        Me.TabPage8.TabIndex = 10
        Me.TabPage8.Text = "Cheat Say"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_tip)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_blocksay_tip)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_blocksay)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.belvifen_ac_cheatsay_bansay)
    End Sub

End Class
