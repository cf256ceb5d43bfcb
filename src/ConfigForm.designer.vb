Partial Class ConfigForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.SharePage = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabShared = New System.Windows.Forms.TabPage()
        Me.GroupPlugin = New System.Windows.Forms.GroupBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.plugin_compat = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.plugin_status = New System.Windows.Forms.ComboBox()
        Me.ShareBox = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_logtype_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_amxbanstype_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_hudwarning_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_hudpunish_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_site_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_mypunishment_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_logtype = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_amxbanstype = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.belvifen_ac_mypunishment = New System.Windows.Forms.TextBox()
        Me.belvifen_ac_hudwarning = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.belvifen_ac_site = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.belvifen_ac_hudpunish = New System.Windows.Forms.TextBox()
        Me.TabMySQL = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sql_host = New System.Windows.Forms.TextBox()
        Me.belvifen_ac_sql_db = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sql_user = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sql_pass = New System.Windows.Forms.TextBox()
        Me.DetectsPage = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_ff_max_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff_bansay = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff_bantype = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ff_max = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SpinHGroup = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_spinh_maxangle_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_maxdetect_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_tip = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_bansay = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_bantype = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_bantime = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_spinh_maxangle = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.belvifen_ac_spinh_maxdetect = New System.Windows.Forms.NumericUpDown()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SHGroup = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_sh_secdist_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_maxoffence_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_warn_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_tip = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_bansay = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_bantype = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_bantime = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_sh_secdist = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_sh_maxoffence = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.belvifen_ac_sh_warn = New System.Windows.Forms.NumericUpDown()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_ns_timerdown_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_maxchanges_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_tip = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_bansay = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_bantype = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_bantime = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_ns_timerdown = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ns_maxchanges = New System.Windows.Forms.NumericUpDown()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cdhack_detect_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_myacdetect_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_myacdetect = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_detect = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_cdhack_bansay = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_bantype = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cdhack_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_ffx_detect_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ffx_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_ffx_detect = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_ffx_bansay = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ffx_bantype = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ffx = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.belvifen_ac_ffx_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cheatlist_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatlist_bansay = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_cheatlist_dpcompat = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatlist_bantype = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatlist = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatlist_bantime = New System.Windows.Forms.NumericUpDown()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cheatsay_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay_blocksay_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay_blocksay = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay_bansay = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay_bantype = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatsay_bantime = New System.Windows.Forms.NumericUpDown()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cheatnames_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatnames_bansay = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatnames_bantype = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatnames = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatnames_bantime = New System.Windows.Forms.NumericUpDown()
        Me.ProtectPage = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_bhop_warnsay_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_warn_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_warnsay = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_bhop_bansay = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_bantype = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.belvifen_ac_bhop_warn = New System.Windows.Forms.NumericUpDown()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cheatkey_keylist = New System.Windows.Forms.Button()
        Me.belvifen_ac_cheatkey_flagimmun_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_hud_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_joinsay_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_rebind_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_warn_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_immun_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_flagimmun = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_cheatkey_hud = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_joinsay = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_cheatkey_bansay = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_bantype = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_rebind = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_warn = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey_immun = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cheatkey = New System.Windows.Forms.CheckBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.SilentGroup = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_dd_type_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_dd_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_silentplant_tip = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.belvifen_ac_silentplant = New System.Windows.Forms.CheckBox()
        Me.belvifen_ac_dd_type = New System.Windows.Forms.ComboBox()
        Me.belvifen_ac_dd = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cvarguard_multitest_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cvarguard_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cvarguard_multitest = New System.Windows.Forms.CheckBox()
        Me.belvifen_ac_cvarguard_lock = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cvarguard = New System.Windows.Forms.CheckBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_hebugfix_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_flashbugfix_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_hebugfix = New System.Windows.Forms.CheckBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.belvifen_ac_flashbugfix = New System.Windows.Forms.CheckBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_zoneguard_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_zoneguard_bansay = New System.Windows.Forms.ComboBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.belvifen_ac_zoneguard_bantype = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.belvifen_ac_zoneguard = New System.Windows.Forms.CheckBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.belvifen_ac_zoneguard_bantime = New System.Windows.Forms.NumericUpDown()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_fastps_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_fastps_sd = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_fastps_ed = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.belvifen_ac_fastps = New System.Windows.Forms.CheckBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_filescheck_tip = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.belvifen_ac_filescheck = New System.Windows.Forms.CheckBox()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_cmdflood_checktime_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cmdflood_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_cmdflood_checktime = New System.Windows.Forms.NumericUpDown()
        Me.belvifen_ac_cmdflood_bansay = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cmdflood_bantype = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cmdflood = New System.Windows.Forms.CheckBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.belvifen_ac_cmdflood_bantime = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.belvifen_ac_wallhack_entity_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_wallhack_team_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_wallhack_tip = New System.Windows.Forms.Label()
        Me.belvifen_ac_wallhack_entity = New System.Windows.Forms.CheckBox()
        Me.belvifen_ac_wallhack_team = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.belvifen_ac_wallhack = New System.Windows.Forms.CheckBox()
        Me.UpdaterPage = New System.Windows.Forms.TabPage()
        Me.UpdateCheck = New System.Windows.Forms.Button()
        Me.Download = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.csfac_update = New System.Windows.Forms.TextBox()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.belvifen_menu = New System.Windows.Forms.MenuStrip()
        Me.MenuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_SaveALL = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_MassEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.bantime = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyBanTime = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban1440 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban10080 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban20160 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban43200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban518400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ban0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.bansay = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogsOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.HUDMessage = New System.Windows.Forms.ToolStripMenuItem()
        Me.bantype = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotPunish = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kick = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADDIP = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMXX = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMXBans = New System.Windows.Forms.ToolStripMenuItem()
        Me.QUIT = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyPunish = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Wizard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_ReOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuChecks = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPluginStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPluginCompat = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuProgramm = New System.Windows.Forms.ToolStripMenuItem()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tips = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenDproto = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl2.SuspendLayout()
        Me.SharePage.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabShared.SuspendLayout()
        Me.GroupPlugin.SuspendLayout()
        Me.ShareBox.SuspendLayout()
        Me.TabMySQL.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.DetectsPage.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.belvifen_ac_ff_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_ff_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SpinHGroup.SuspendLayout()
        CType(Me.belvifen_ac_spinh_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_spinh_maxangle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_spinh_maxdetect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SHGroup.SuspendLayout()
        CType(Me.belvifen_ac_sh_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_sh_secdist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_sh_maxoffence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_sh_warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.belvifen_ac_ns_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_ns_timerdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_ns_maxchanges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.belvifen_ac_cdhack_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.belvifen_ac_ffx_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.belvifen_ac_cheatlist_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.belvifen_ac_cheatsay_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.belvifen_ac_cheatnames_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProtectPage.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.belvifen_ac_bhop_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_bhop_warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.belvifen_ac_cheatkey_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_cheatkey_rebind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_cheatkey_warn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.SilentGroup.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.belvifen_ac_zoneguard_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.belvifen_ac_fastps_sd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_fastps_ed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.belvifen_ac_cmdflood_checktime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.belvifen_ac_cmdflood_bantime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.UpdaterPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.belvifen_menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.SharePage)
        Me.TabControl2.Controls.Add(Me.DetectsPage)
        Me.TabControl2.Controls.Add(Me.ProtectPage)
        Me.TabControl2.Controls.Add(Me.UpdaterPage)
        Me.TabControl2.Location = New System.Drawing.Point(12, 27)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(428, 325)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabIndex = 2
        '
        'SharePage
        '
        Me.SharePage.Controls.Add(Me.TabControl1)
        Me.SharePage.Location = New System.Drawing.Point(4, 22)
        Me.SharePage.Name = "SharePage"
        Me.SharePage.Padding = New System.Windows.Forms.Padding(3)
        Me.SharePage.Size = New System.Drawing.Size(420, 299)
        Me.SharePage.TabIndex = 0
        Me.SharePage.Text = "Общее"
        Me.SharePage.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabShared)
        Me.TabControl1.Controls.Add(Me.TabMySQL)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(408, 287)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabShared
        '
        Me.TabShared.AutoScroll = True
        Me.TabShared.Controls.Add(Me.GroupPlugin)
        Me.TabShared.Controls.Add(Me.ShareBox)
        Me.TabShared.Location = New System.Drawing.Point(4, 22)
        Me.TabShared.Name = "TabShared"
        Me.TabShared.Padding = New System.Windows.Forms.Padding(3)
        Me.TabShared.Size = New System.Drawing.Size(400, 261)
        Me.TabShared.TabIndex = 1
        Me.TabShared.Text = "Общее"
        Me.TabShared.UseVisualStyleBackColor = True
        '
        'GroupPlugin
        '
        Me.GroupPlugin.Controls.Add(Me.Label99)
        Me.GroupPlugin.Controls.Add(Me.plugin_compat)
        Me.GroupPlugin.Controls.Add(Me.Label98)
        Me.GroupPlugin.Controls.Add(Me.plugin_status)
        Me.GroupPlugin.Location = New System.Drawing.Point(6, 194)
        Me.GroupPlugin.Name = "GroupPlugin"
        Me.GroupPlugin.Size = New System.Drawing.Size(390, 64)
        Me.GroupPlugin.TabIndex = 15
        Me.GroupPlugin.TabStop = False
        Me.GroupPlugin.Text = "Плагин"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 42)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(163, 13)
        Me.Label99.TabIndex = 4
        Me.Label99.Text = "Совместимость с программой"
        '
        'plugin_compat
        '
        Me.plugin_compat.AutoSize = True
        Me.plugin_compat.Location = New System.Drawing.Point(184, 42)
        Me.plugin_compat.Name = "plugin_compat"
        Me.plugin_compat.Size = New System.Drawing.Size(96, 13)
        Me.plugin_compat.TabIndex = 4
        Me.plugin_compat.Text = "<Не определено>"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 20)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(85, 13)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Статус плагина"
        '
        'plugin_status
        '
        Me.plugin_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.plugin_status.FormattingEnabled = True
        Me.plugin_status.Items.AddRange(New Object() {"Отсутствует", "Отключен", "Включен", "Включен <Отладка>", "Включен <Пауза>"})
        Me.plugin_status.Location = New System.Drawing.Point(183, 17)
        Me.plugin_status.Name = "plugin_status"
        Me.plugin_status.Size = New System.Drawing.Size(132, 21)
        Me.plugin_status.TabIndex = 11
        '
        'ShareBox
        '
        Me.ShareBox.Controls.Add(Me.belvifen_ac_logtype_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_amxbanstype_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_hudwarning_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_hudpunish_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_site_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_mypunishment_tip)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_logtype)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_amxbanstype)
        Me.ShareBox.Controls.Add(Me.Label1)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_mypunishment)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_hudwarning)
        Me.ShareBox.Controls.Add(Me.Label2)
        Me.ShareBox.Controls.Add(Me.Label5)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_site)
        Me.ShareBox.Controls.Add(Me.Label4)
        Me.ShareBox.Controls.Add(Me.Label33)
        Me.ShareBox.Controls.Add(Me.Label3)
        Me.ShareBox.Controls.Add(Me.belvifen_ac_hudpunish)
        Me.ShareBox.Location = New System.Drawing.Point(6, 6)
        Me.ShareBox.Name = "ShareBox"
        Me.ShareBox.Size = New System.Drawing.Size(390, 182)
        Me.ShareBox.TabIndex = 14
        Me.ShareBox.TabStop = False
        Me.ShareBox.Text = "Общие настройки"
        '
        'belvifen_ac_logtype_tip
        '
        Me.belvifen_ac_logtype_tip.AutoSize = True
        Me.belvifen_ac_logtype_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_logtype_tip.Location = New System.Drawing.Point(114, 155)
        Me.belvifen_ac_logtype_tip.Name = "belvifen_ac_logtype_tip"
        Me.belvifen_ac_logtype_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_logtype_tip.TabIndex = 15
        Me.belvifen_ac_logtype_tip.Text = "[?]"
        '
        'belvifen_ac_amxbanstype_tip
        '
        Me.belvifen_ac_amxbanstype_tip.AutoSize = True
        Me.belvifen_ac_amxbanstype_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_amxbanstype_tip.Location = New System.Drawing.Point(106, 129)
        Me.belvifen_ac_amxbanstype_tip.Name = "belvifen_ac_amxbanstype_tip"
        Me.belvifen_ac_amxbanstype_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_amxbanstype_tip.TabIndex = 15
        Me.belvifen_ac_amxbanstype_tip.Text = "[?]"
        '
        'belvifen_ac_hudwarning_tip
        '
        Me.belvifen_ac_hudwarning_tip.AutoSize = True
        Me.belvifen_ac_hudwarning_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_hudwarning_tip.Location = New System.Drawing.Point(123, 103)
        Me.belvifen_ac_hudwarning_tip.Name = "belvifen_ac_hudwarning_tip"
        Me.belvifen_ac_hudwarning_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_hudwarning_tip.TabIndex = 15
        Me.belvifen_ac_hudwarning_tip.Text = "[?]"
        '
        'belvifen_ac_hudpunish_tip
        '
        Me.belvifen_ac_hudpunish_tip.AutoSize = True
        Me.belvifen_ac_hudpunish_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_hudpunish_tip.Location = New System.Drawing.Point(90, 77)
        Me.belvifen_ac_hudpunish_tip.Name = "belvifen_ac_hudpunish_tip"
        Me.belvifen_ac_hudpunish_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_hudpunish_tip.TabIndex = 15
        Me.belvifen_ac_hudpunish_tip.Text = "[?]"
        '
        'belvifen_ac_site_tip
        '
        Me.belvifen_ac_site_tip.AutoSize = True
        Me.belvifen_ac_site_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_site_tip.Location = New System.Drawing.Point(75, 51)
        Me.belvifen_ac_site_tip.Name = "belvifen_ac_site_tip"
        Me.belvifen_ac_site_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_site_tip.TabIndex = 15
        Me.belvifen_ac_site_tip.Text = "[?]"
        '
        'belvifen_ac_mypunishment_tip
        '
        Me.belvifen_ac_mypunishment_tip.AutoSize = True
        Me.belvifen_ac_mypunishment_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_mypunishment_tip.Location = New System.Drawing.Point(126, 25)
        Me.belvifen_ac_mypunishment_tip.Name = "belvifen_ac_mypunishment_tip"
        Me.belvifen_ac_mypunishment_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_mypunishment_tip.TabIndex = 15
        Me.belvifen_ac_mypunishment_tip.Text = "[?]"
        '
        'belvifen_ac_logtype
        '
        Me.belvifen_ac_logtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_logtype.FormattingEnabled = True
        Me.belvifen_ac_logtype.Items.AddRange(New Object() {"Отключен", "Запись в лог-файлы", "Запись в MySQL"})
        Me.belvifen_ac_logtype.Location = New System.Drawing.Point(148, 152)
        Me.belvifen_ac_logtype.Name = "belvifen_ac_logtype"
        Me.belvifen_ac_logtype.Size = New System.Drawing.Size(131, 21)
        Me.belvifen_ac_logtype.TabIndex = 12
        '
        'belvifen_ac_amxbanstype
        '
        Me.belvifen_ac_amxbanstype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_amxbanstype.FormattingEnabled = True
        Me.belvifen_ac_amxbanstype.Items.AddRange(New Object() {"IP", "SteamID", "Мульти-режим"})
        Me.belvifen_ac_amxbanstype.Location = New System.Drawing.Point(148, 126)
        Me.belvifen_ac_amxbanstype.Name = "belvifen_ac_amxbanstype"
        Me.belvifen_ac_amxbanstype.Size = New System.Drawing.Size(108, 21)
        Me.belvifen_ac_amxbanstype.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Свой метод наказания"
        '
        'belvifen_ac_mypunishment
        '
        Me.belvifen_ac_mypunishment.Location = New System.Drawing.Point(148, 22)
        Me.belvifen_ac_mypunishment.Name = "belvifen_ac_mypunishment"
        Me.belvifen_ac_mypunishment.Size = New System.Drawing.Size(236, 20)
        Me.belvifen_ac_mypunishment.TabIndex = 1
        '
        'belvifen_ac_hudwarning
        '
        Me.belvifen_ac_hudwarning.Location = New System.Drawing.Point(148, 100)
        Me.belvifen_ac_hudwarning.Name = "belvifen_ac_hudwarning"
        Me.belvifen_ac_hudwarning.Size = New System.Drawing.Size(236, 20)
        Me.belvifen_ac_hudwarning.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Адрес сайта"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "HUD предупреждения"
        '
        'belvifen_ac_site
        '
        Me.belvifen_ac_site.Location = New System.Drawing.Point(148, 48)
        Me.belvifen_ac_site.Name = "belvifen_ac_site"
        Me.belvifen_ac_site.Size = New System.Drawing.Size(236, 20)
        Me.belvifen_ac_site.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "HUD наказания"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 155)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Режим логирования"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Тип бана AMXBans"
        '
        'belvifen_ac_hudpunish
        '
        Me.belvifen_ac_hudpunish.Location = New System.Drawing.Point(148, 74)
        Me.belvifen_ac_hudpunish.Name = "belvifen_ac_hudpunish"
        Me.belvifen_ac_hudpunish.Size = New System.Drawing.Size(236, 20)
        Me.belvifen_ac_hudpunish.TabIndex = 6
        '
        'TabMySQL
        '
        Me.TabMySQL.Controls.Add(Me.GroupBox1)
        Me.TabMySQL.Location = New System.Drawing.Point(4, 22)
        Me.TabMySQL.Name = "TabMySQL"
        Me.TabMySQL.Size = New System.Drawing.Size(400, 261)
        Me.TabMySQL.TabIndex = 21
        Me.TabMySQL.Text = "MySQL"
        Me.TabMySQL.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.belvifen_ac_sql_host)
        Me.GroupBox1.Controls.Add(Me.belvifen_ac_sql_db)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.belvifen_ac_sql_user)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.belvifen_ac_sql_pass)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 129)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Настройки MySQL соединения"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Адрес MySQL"
        '
        'belvifen_ac_sql_host
        '
        Me.belvifen_ac_sql_host.Location = New System.Drawing.Point(185, 22)
        Me.belvifen_ac_sql_host.Name = "belvifen_ac_sql_host"
        Me.belvifen_ac_sql_host.Size = New System.Drawing.Size(130, 20)
        Me.belvifen_ac_sql_host.TabIndex = 1
        '
        'belvifen_ac_sql_db
        '
        Me.belvifen_ac_sql_db.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_sql_db.Name = "belvifen_ac_sql_db"
        Me.belvifen_ac_sql_db.Size = New System.Drawing.Size(130, 20)
        Me.belvifen_ac_sql_db.TabIndex = 9
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 51)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(141, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Имя пользователя MySQL"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 103)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(124, 13)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "Название базы MySQL"
        '
        'belvifen_ac_sql_user
        '
        Me.belvifen_ac_sql_user.Location = New System.Drawing.Point(185, 48)
        Me.belvifen_ac_sql_user.Name = "belvifen_ac_sql_user"
        Me.belvifen_ac_sql_user.Size = New System.Drawing.Size(130, 20)
        Me.belvifen_ac_sql_user.TabIndex = 3
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(157, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "Пароль пользователя MySQL"
        '
        'belvifen_ac_sql_pass
        '
        Me.belvifen_ac_sql_pass.Location = New System.Drawing.Point(185, 74)
        Me.belvifen_ac_sql_pass.Name = "belvifen_ac_sql_pass"
        Me.belvifen_ac_sql_pass.Size = New System.Drawing.Size(130, 20)
        Me.belvifen_ac_sql_pass.TabIndex = 6
        '
        'DetectsPage
        '
        Me.DetectsPage.Controls.Add(Me.TabControl3)
        Me.DetectsPage.Location = New System.Drawing.Point(4, 22)
        Me.DetectsPage.Name = "DetectsPage"
        Me.DetectsPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DetectsPage.Size = New System.Drawing.Size(420, 299)
        Me.DetectsPage.TabIndex = 1
        Me.DetectsPage.Text = "Обнаружения"
        Me.DetectsPage.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage4)
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(6, 6)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(408, 287)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl3.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(400, 243)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Fast Fire"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_max_tip)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_tip)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_bansay)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_bantype)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_bantime)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.belvifen_ac_ff_max)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 159)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Конфигурация модуля Fast Fire Detect"
        '
        'belvifen_ac_ff_max_tip
        '
        Me.belvifen_ac_ff_max_tip.AutoSize = True
        Me.belvifen_ac_ff_max_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ff_max_tip.Location = New System.Drawing.Point(124, 51)
        Me.belvifen_ac_ff_max_tip.Name = "belvifen_ac_ff_max_tip"
        Me.belvifen_ac_ff_max_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ff_max_tip.TabIndex = 16
        Me.belvifen_ac_ff_max_tip.Text = "[?]"
        '
        'belvifen_ac_ff_tip
        '
        Me.belvifen_ac_ff_tip.AutoSize = True
        Me.belvifen_ac_ff_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_ff_tip.Location = New System.Drawing.Point(124, 25)
        Me.belvifen_ac_ff_tip.Name = "belvifen_ac_ff_tip"
        Me.belvifen_ac_ff_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_ff_tip.TabIndex = 16
        Me.belvifen_ac_ff_tip.Text = "[?]"
        '
        'belvifen_ac_ff_bansay
        '
        Me.belvifen_ac_ff_bansay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ff_bansay.FormattingEnabled = True
        Me.belvifen_ac_ff_bansay.Items.AddRange(New Object() {"Только логи", "Сообщение в чат", "HUD сообщение"})
        Me.belvifen_ac_ff_bansay.Location = New System.Drawing.Point(185, 100)
        Me.belvifen_ac_ff_bansay.Name = "belvifen_ac_ff_bansay"
        Me.belvifen_ac_ff_bansay.Size = New System.Drawing.Size(113, 21)
        Me.belvifen_ac_ff_bansay.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 103)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Оповещение"
        '
        'belvifen_ac_ff_bantype
        '
        Me.belvifen_ac_ff_bantype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.belvifen_ac_ff_bantype.FormattingEnabled = True
        Me.belvifen_ac_ff_bantype.Items.AddRange(New Object() {"Без наказания", "Кикнуть", "Бан через addip", "Бан с использованием AMXX", "Бан через AMXBans", "Послать команду ""QUIT""", "Свой тип наказания"})
        Me.belvifen_ac_ff_bantype.Location = New System.Drawing.Point(185, 126)
        Me.belvifen_ac_ff_bantype.Name = "belvifen_ac_ff_bantype"
        Me.belvifen_ac_ff_bantype.Size = New System.Drawing.Size(178, 21)
        Me.belvifen_ac_ff_bantype.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 129)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 13)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Тип наказания"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 25)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(119, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Обнаружение Fast Fire"
        '
        'belvifen_ac_ff
        '
        Me.belvifen_ac_ff.AutoSize = True
        Me.belvifen_ac_ff.Location = New System.Drawing.Point(185, 25)
        Me.belvifen_ac_ff.Name = "belvifen_ac_ff"
        Me.belvifen_ac_ff.Size = New System.Drawing.Size(15, 14)
        Me.belvifen_ac_ff.TabIndex = 2
        Me.belvifen_ac_ff.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 77)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(137, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Длительность наказания"
        '
        'belvifen_ac_ff_bantime
        '
        Me.belvifen_ac_ff_bantime.Location = New System.Drawing.Point(185, 75)
        Me.belvifen_ac_ff_bantime.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.belvifen_ac_ff_bantime.Name = "belvifen_ac_ff_bantime"
        Me.belvifen_ac_ff_bantime.Size = New System.Drawing.Size(50, 20)
        Me.belvifen_ac_ff_bantime.TabIndex = 1
        Me.belvifen_ac_ff_bantime.Value = New Decimal(New Integer() {10080, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 13)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "MAX выстрелов в сек."
        '
        'belvifen_ac_ff_max
        '
        Me.belvifen_ac_ff_max.Location = New System.Drawing.Point(185, 49)
        Me.belvifen_ac_ff_max.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.belvifen_ac_ff_max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.belvifen_ac_ff_max.Name = "belvifen_ac_ff_max"
        Me.belvifen_ac_ff_max.Size = New System.Drawing.Size(33, 20)
        Me.belvifen_ac_ff_max.TabIndex = 1
        Me.belvifen_ac_ff_max.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SpinHGroup)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(400, 243)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "SpinHack"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SpinHGroup
        '
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_maxangle_tip)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_maxdetect_tip)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_tip)
        Me.SpinHGroup.Controls.Add(Me.Label16)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_bansay)
        Me.SpinHGroup.Controls.Add(Me.Label11)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_bantype)
        Me.SpinHGroup.Controls.Add(Me.Label12)
        Me.SpinHGroup.Controls.Add(Me.Label13)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh)
        Me.SpinHGroup.Controls.Add(Me.Label14)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_bantime)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_maxangle)
        Me.SpinHGroup.Controls.Add(Me.Label15)
        Me.SpinHGroup.Controls.Add(Me.belvifen_ac_spinh_maxdetect)
        Me.SpinHGroup.Location = New System.Drawing.Point(6, 6)
        Me.SpinHGroup.Name = "SpinHGroup"
        Me.SpinHGroup.Size = New System.Drawing.Size(390, 183)
        Me.SpinHGroup.TabIndex = 3
        Me.SpinHGroup.TabStop = False
        Me.SpinHGroup.Text = "Конфигурация модуля SpinHack Detect"
        '
        'belvifen_ac_spinh_maxangle_tip
        '
        Me.belvifen_ac_spinh_maxangle_tip.AutoSize = True
        Me.belvifen_ac_spinh_maxangle_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_spinh_maxangle_tip.Location = New System.Drawing.Point(109, 77)
        Me.belvifen_ac_spinh_maxangle_tip.Name = "belvifen_ac_spinh_maxangle_tip"
        Me.belvifen_ac_spinh_maxangle_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_spinh_maxangle_tip.TabIndex = 17
        Me.belvifen_ac_spinh_maxangle_tip.Text = "[?]"
        '
        'belvifen_ac_spinh_maxdetect_tip
        '
        Me.belvifen_ac_spinh_maxdetect_tip.AutoSize = True
        Me.belvifen_ac_spinh_maxdetect_tip.ForeColor = System.Drawing.Color.Blue
        Me.belvifen_ac_spinh_maxdetect_tip.Location = New System.Drawing.Point(157, 51)
        Me.belvifen_ac_spinh_maxdetect_tip.Name = "belvifen_ac_spinh_maxdetect_tip"
        Me.belvifen_ac_spinh_maxdetect_tip.Size = New System.Drawing.Size(19, 13)
        Me.belvifen_ac_spinh_maxdetect_tip.TabIndex = 17
        Me.belvifen_ac_spinh_maxdetect_tip.Text = "[?]"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents SharePage As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabShared As System.Windows.Forms.TabPage
    Friend WithEvents GroupPlugin As System.Windows.Forms.GroupBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents plugin_status As System.Windows.Forms.ComboBox
    Friend WithEvents ShareBox As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_logtype_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_amxbanstype_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_hudwarning_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_hudpunish_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_site_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_mypunishment_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_logtype As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_amxbanstype As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_mypunishment As System.Windows.Forms.TextBox
    Friend WithEvents belvifen_ac_hudwarning As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_site As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_hudpunish As System.Windows.Forms.TextBox
    Friend WithEvents TabMySQL As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sql_host As System.Windows.Forms.TextBox
    Friend WithEvents belvifen_ac_sql_db As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sql_user As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sql_pass As System.Windows.Forms.TextBox
    Friend WithEvents DetectsPage As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_ff_max_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ff_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SpinHGroup As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_spinh_maxangle_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_maxdetect_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_tip As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_spinh_maxangle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_spinh_maxdetect As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SHGroup As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_sh_secdist_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_maxoffence_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_warn_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_tip As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_sh_secdist As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_sh_maxoffence As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_sh_warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_ns_timerdown_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_maxchanges_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_tip As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents belvifen_ac_ns_timerdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_ns_maxchanges As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cdhack_detect_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_myacdetect_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_myacdetect As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_detect As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_cdhack_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cdhack_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cheatlist_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatlist_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatlist_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatlist As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatlist_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cheatsay_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay_blocksay_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay_blocksay As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay As System.Windows.Forms.CheckBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatsay_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cheatnames_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatnames_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatnames_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatnames As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatnames_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProtectPage As System.Windows.Forms.TabPage
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_bhop_warnsay_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_warn_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_warnsay As System.Windows.Forms.ComboBox
    Friend WithEvents belvifen_ac_bhop_bansay As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_bantype As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop As System.Windows.Forms.CheckBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_bantime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_bhop_warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cheatkey_flagimmun_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_hud_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_joinsay_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_rebind_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_warn_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_immun_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cheatkey_tip As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents SilentGroup As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_dd_type_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_dd_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_silentplant_tip As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_hebugfix_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_flashbugfix_tip As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_zoneguard_tip As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_fastps_tip As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_filescheck_tip As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_filescheck As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_cmdflood_checktime_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_cmdflood_tip As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_ac_wallhack_entity_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_wallhack_team_tip As System.Windows.Forms.Label
    Friend WithEvents belvifen_ac_wallhack_tip As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents UpdaterPage As System.Windows.Forms.TabPage
    Friend WithEvents UpdateCheck As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents belvifen_menu As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_SaveALL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_ReOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProgramm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tips As System.Windows.Forms.ToolTip

End Class
