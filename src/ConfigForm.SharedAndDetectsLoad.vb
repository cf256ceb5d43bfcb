' Fills this form's settings controls from stored values, one section per method, fetching each
' value through Read by its key name and putting it into the matching text box, check box, numeric
' control or list. Each method first sets Loader.Progress to its own step, from 2 for the general
' section up to 24 for bunny hop, so calling them in that order moves the bar steadily forward.
' Every method runs under On Error Resume Next, so a value that fails to read or convert leaves
' that one control as it was, and loading carries on. The detection sections also add their ban
' time, ban type and ban say controls to the shared BanTimes, BanTypes and BanSays collections, so
' other code can handle all sections' ban controls together.
Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

#Region "Subfunctions"
#Region "Begin Loading"
#Region "Shared Settings Loading"
    ''' <summary>
    ''' The Общее tab: four text settings and two lists whose stored value is the list index.
    ''' </summary>
    Private Sub GeneralLoad()
        ' Each section sets its own fixed step on the shared loader bar, and the steps rise by two
        ' per method, so the bar's value shows how far loading has got.
        Loader.Progress.Value = 2
        ' Update repaints the bar at once, so the new step shows before this method's reads run
        ' instead of whenever the window next paints.
        Loader.Progress.Update()
        ' From here a failing statement is skipped and the next one runs, so one bad or missing
        ' setting cannot stop the rest of the tab from loading; the affected control keeps
        ' whatever it already held.
        On Error Resume Next

        ' Text settings are copied exactly as Read returns them, with no checking or trimming.
        belvifen_ac_mypunishment.Text = Read("belvifen_ac_mypunishment")
        belvifen_ac_site.Text = Read("belvifen_ac_site")
        belvifen_ac_hudpunish.Text = Read("belvifen_ac_hudpunish")
        belvifen_ac_hudwarning.Text = Read("belvifen_ac_hudwarning")

        ' Stored values 1 and 2 select the list entries with the same index, and anything else,
        ' including an empty or unknown value, falls back to entry 0. For example, a stored 2
        ' selects index 2, while a stored 7 selects index 0.
        Select Case Read("belvifen_ac_amxbanstype")
            Case 1
                belvifen_ac_amxbanstype.SelectedIndex = 1
            Case 2
                belvifen_ac_amxbanstype.SelectedIndex = 2
            Case Else
                belvifen_ac_amxbanstype.SelectedIndex = 0
        End Select

        ' Uses the same mapping as the list above: 1 and 2 pass through, and everything else
        ' becomes 0.
        Select Case Read("belvifen_ac_logtype")
            Case 1
                belvifen_ac_logtype.SelectedIndex = 1
            Case 2
                belvifen_ac_logtype.SelectedIndex = 2
            Case Else
                belvifen_ac_logtype.SelectedIndex = 0
        End Select
    End Sub

    ''' <summary>
    ''' The MySQL tab holds only the four connection settings.
    ''' </summary>
    Private Sub MySQLLoad()
        Loader.Progress.Value = 4
        Loader.Progress.Update()
        On Error Resume Next

        ' Each connection value is set on its own, so under the error handler a failure on one
        ' still leaves the other three loaded.
        belvifen_ac_sql_host.Text = Read("belvifen_ac_sql_host")
        belvifen_ac_sql_db.Text = Read("belvifen_ac_sql_db")
        belvifen_ac_sql_user.Text = Read("belvifen_ac_sql_user")
        belvifen_ac_sql_pass.Text = Read("belvifen_ac_sql_pass")
    End Sub

    ''' <summary>
    ''' Fast fire section: one numeric threshold, max, before the usual ban controls.
    ''' </summary>
    Private Sub FastFireLoad()
        Loader.Progress.Value = 6
        Loader.Progress.Update()
        On Error Resume Next

        ' The check box is ticked only when the stored value equals 1; a 0, a 2, an empty value or
        ' anything else clears it.
        If Read("belvifen_ac_ff") = 1 Then
            belvifen_ac_ff.Checked = True
        Else
            belvifen_ac_ff.Checked = False
        End If

        ' If the stored number cannot be converted, or lies outside the range the control allows,
        ' the assignment fails and is skipped, and the control keeps its previous value.
        belvifen_ac_ff_max.Value = Read("belvifen_ac_ff_max")

        ' Stored ban types 0 to 5 map to list indexes 1 to 6, one higher, because index 0 is the
        ' fallback for a missing or unknown value. For example, a stored 3 selects index 4, and a
        ' stored -1 or 9 selects index 0.
        Select Case Read("belvifen_ac_ff_bantype")
            Case 0
                belvifen_ac_ff_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_ff_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_ff_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_ff_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_ff_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_ff_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_ff_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_ff_bantime.Value = Read("belvifen_ac_ff_bantime")

        ' Ban say values 0, 1 and 2 map straight to the same index, and anything else also selects
        ' index 0, so a stored 0 and an unknown value look the same in the list.
        Select Case Read("belvifen_ac_ff_bansay")
            Case 0
                belvifen_ac_ff_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_ff_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_ff_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_ff_bansay.SelectedIndex = 0
        End Select

        ' Registers this section's three ban controls in the shared collections, one control in
        ' each, so code working through BanTimes, BanTypes and BanSays covers this section too.
        BanTimes.Add(belvifen_ac_ff_bantime)
        BanTypes.Add(belvifen_ac_ff_bantype)
        BanSays.Add(belvifen_ac_ff_bansay)
    End Sub
#End Region
#Region "Aimbot Check Section Loading"
    ''' <summary>
    ''' Loads the spin hack section: an on/off flag, two numeric limits, then the same ban type, ban
    ''' time and ban say controls as the fast fire section, mapped the same way.
    ''' </summary>
    Private Sub SpinHackLoad()
        Loader.Progress.Value = 8
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_spinh") = 1 Then
            belvifen_ac_spinh.Checked = True
        Else
            belvifen_ac_spinh.Checked = False
        End If

        ' Both limits use the same unchecked numeric assignment, so either one can fail without
        ' affecting the other.
        belvifen_ac_spinh_maxangle.Value = Read("belvifen_ac_spinh_maxangle")

        belvifen_ac_spinh_maxdetect.Value = Read("belvifen_ac_spinh_maxdetect")

        ' Uses the same shift by one as the fast fire list: a stored 0 selects index 1, a stored 5
        ' selects index 6, and anything else selects index 0.
        Select Case Read("belvifen_ac_spinh_bantype")
            Case 0
                belvifen_ac_spinh_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_spinh_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_spinh_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_spinh_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_spinh_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_spinh_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_spinh_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_spinh_bantime.Value = Read("belvifen_ac_spinh_bantime")

        Select Case Read("belvifen_ac_spinh_bansay")
            Case 0
                belvifen_ac_spinh_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_spinh_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_spinh_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_spinh_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_spinh_bantime)
        BanTypes.Add(belvifen_ac_spinh_bantype)
        BanSays.Add(belvifen_ac_spinh_bansay)
    End Sub

    ''' <summary>
    ''' Loads the speed hack section: an on/off flag, three numeric values and the shared ban
    ''' controls, using the same mappings as the sections above.
    ''' </summary>
    Private Sub SpeedHackLoad()
        Loader.Progress.Value = 10
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_sh") = 1 Then
            belvifen_ac_sh.Checked = True
        Else
            belvifen_ac_sh.Checked = False
        End If

        belvifen_ac_sh_warn.Value = Read("belvifen_ac_sh_warn")

        ' Each of the three numeric values is read and set separately, so one that is out of range
        ' leaves only that control unchanged.
        belvifen_ac_sh_maxoffence.Value = Read("belvifen_ac_sh_maxoffence")

        belvifen_ac_sh_secdist.Value = Read("belvifen_ac_sh_secdist")

        Select Case Read("belvifen_ac_sh_bantype")
            Case 0
                belvifen_ac_sh_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_sh_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_sh_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_sh_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_sh_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_sh_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_sh_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_sh_bantime.Value = Read("belvifen_ac_sh_bantime")

        Select Case Read("belvifen_ac_sh_bansay")
            Case 0
                belvifen_ac_sh_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_sh_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_sh_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_sh_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_sh_bantime)
        BanTypes.Add(belvifen_ac_sh_bantype)
        BanSays.Add(belvifen_ac_sh_bansay)
    End Sub

    ''' <summary>
    ''' Loads the name spam section: a flag, two numeric values and the usual ban controls.
    ''' </summary>
    Private Sub NameSpamLoad()
        Loader.Progress.Value = 12
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_ns") = 1 Then
            belvifen_ac_ns.Checked = True
        Else
            belvifen_ac_ns.Checked = False
        End If

        belvifen_ac_ns_maxchanges.Value = Read("belvifen_ac_ns_maxchanges")

        belvifen_ac_ns_timerdown.Value = Read("belvifen_ac_ns_timerdown")

        Select Case Read("belvifen_ac_ns_bantype")
            Case 0
                belvifen_ac_ns_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_ns_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_ns_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_ns_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_ns_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_ns_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_ns_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_ns_bantime.Value = Read("belvifen_ac_ns_bantime")

        Select Case Read("belvifen_ac_ns_bansay")
            Case 0
                belvifen_ac_ns_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_ns_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_ns_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_ns_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_ns_bantime)
        BanTypes.Add(belvifen_ac_ns_bantype)
        BanSays.Add(belvifen_ac_ns_bansay)
    End Sub

    ''' <summary>
    ''' Loads the CD hack section, which has two flags and a detection-mode list instead of numeric
    ''' limits.
    ''' </summary>
    Private Sub CDHackLoad()
        Loader.Progress.Value = 14
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_cdhack") = 1 Then
            belvifen_ac_cdhack.Checked = True
        Else
            belvifen_ac_cdhack.Checked = False
        End If

        ' The second flag follows the same rule as the first: only a stored 1 ticks it.
        If Read("belvifen_ac_cdhack_myacdetect") = 1 Then
            belvifen_ac_cdhack_myacdetect.Checked = True
        Else
            belvifen_ac_cdhack_myacdetect.Checked = False
        End If

        ' Detection modes are stored as 1 to 3 and shown at indexes 0 to 2, one lower. Unlike most
        ' lists here, a missing or unknown value selects the last entry, index 2, the same as a
        ' stored 3.
        Select Case Read("belvifen_ac_cdhack_detect")
            Case 1
                belvifen_ac_cdhack_detect.SelectedIndex = 0
            Case 2
                belvifen_ac_cdhack_detect.SelectedIndex = 1
            Case 3
                belvifen_ac_cdhack_detect.SelectedIndex = 2
            Case Else
                belvifen_ac_cdhack_detect.SelectedIndex = 2
        End Select

        Select Case Read("belvifen_ac_cdhack_bantype")
            Case 0
                belvifen_ac_cdhack_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cdhack_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cdhack_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cdhack_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cdhack_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cdhack_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cdhack_bantype.SelectedIndex = 0
        End Select

        ' This section has no numeric limits, so the ban time is the only numeric value read here.
        belvifen_ac_cdhack_bantime.Value = Read("belvifen_ac_cdhack_bantime")

        Select Case Read("belvifen_ac_cdhack_bansay")
            Case 0
                belvifen_ac_cdhack_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cdhack_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cdhack_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cdhack_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_cdhack_bantime)
        BanTypes.Add(belvifen_ac_cdhack_bantype)
        BanSays.Add(belvifen_ac_cdhack_bansay)
    End Sub

    ''' <summary>
    ''' Loads the FFX section: a flag, a detection-mode list and the ban controls.
    ''' </summary>
    Private Sub FFXLoad()
        Loader.Progress.Value = 16
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_ffx") = 1 Then
            belvifen_ac_ffx.Checked = True
        Else
            belvifen_ac_ffx.Checked = False
        End If

        ' Uses the same shift of stored 1 to 3 onto indexes 0 to 2 as the CD hack detection list,
        ' but here an unknown value selects index 0, the same as a stored 1.
        Select Case Read("belvifen_ac_ffx_detect")
            Case 1
                belvifen_ac_ffx_detect.SelectedIndex = 0
            Case 2
                belvifen_ac_ffx_detect.SelectedIndex = 1
            Case 3
                belvifen_ac_ffx_detect.SelectedIndex = 2
            Case Else
                belvifen_ac_ffx_detect.SelectedIndex = 0
        End Select

        Select Case Read("belvifen_ac_ffx_bantype")
            Case 0
                belvifen_ac_ffx_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_ffx_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_ffx_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_ffx_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_ffx_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_ffx_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_ffx_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_ffx_bantime.Value = Read("belvifen_ac_ffx_bantime")

        Select Case Read("belvifen_ac_ffx_bansay")
            Case 0
                belvifen_ac_ffx_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_ffx_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_ffx_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_ffx_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_ffx_bantime)
        BanTypes.Add(belvifen_ac_ffx_bantype)
        BanSays.Add(belvifen_ac_ffx_bansay)
    End Sub

    ''' <summary>
    ''' Loads the cheat list section, which has only the flag and the ban controls.
    ''' </summary>
    Private Sub CheatsListLoad()
        Loader.Progress.Value = 18
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_cheatlist") = 1 Then
            belvifen_ac_cheatlist.Checked = True
        Else
            belvifen_ac_cheatlist.Checked = False
        End If

        Select Case Read("belvifen_ac_cheatlist_bantype")
            Case 0
                belvifen_ac_cheatlist_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cheatlist_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cheatlist_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cheatlist_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cheatlist_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cheatlist_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cheatlist_bantype.SelectedIndex = 0
        End Select

        ' As in the other sections, a ban time the control rejects is skipped, and the ban say
        ' list below still loads.
        belvifen_ac_cheatlist_bantime.Value = Read("belvifen_ac_cheatlist_bantime")

        Select Case Read("belvifen_ac_cheatlist_bansay")
            Case 0
                belvifen_ac_cheatlist_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cheatlist_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cheatlist_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cheatlist_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_cheatlist_bantime)
        BanTypes.Add(belvifen_ac_cheatlist_bantype)
        BanSays.Add(belvifen_ac_cheatlist_bansay)
    End Sub

    ''' <summary>
    ''' Loads the cheat say section: two flags and the ban controls.
    ''' </summary>
    Private Sub CheatSayLoad()
        Loader.Progress.Value = 20
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_cheatsay") = 1 Then
            belvifen_ac_cheatsay.Checked = True
        Else
            belvifen_ac_cheatsay.Checked = False
        End If

        ' The second flag is read independently of the first, so it can be ticked even when the
        ' section itself is switched off.
        If Read("belvifen_ac_cheatsay_blocksay") = 1 Then
            belvifen_ac_cheatsay_blocksay.Checked = True
        Else
            belvifen_ac_cheatsay_blocksay.Checked = False
        End If

        Select Case Read("belvifen_ac_cheatsay_bantype")
            Case 0
                belvifen_ac_cheatsay_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cheatsay_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cheatsay_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cheatsay_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cheatsay_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cheatsay_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cheatsay_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_cheatsay_bantime.Value = Read("belvifen_ac_cheatsay_bantime")

        Select Case Read("belvifen_ac_cheatsay_bansay")
            Case 0
                belvifen_ac_cheatsay_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cheatsay_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cheatsay_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cheatsay_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_cheatsay_bantime)
        BanTypes.Add(belvifen_ac_cheatsay_bantype)
        BanSays.Add(belvifen_ac_cheatsay_bansay)
    End Sub

    ''' <summary>
    ''' Loads the cheat names section: one flag and the ban controls.
    ''' </summary>
    Private Sub CheatNamesLoad()
        Loader.Progress.Value = 22
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_cheatnames") = 1 Then
            belvifen_ac_cheatnames.Checked = True
        Else
            belvifen_ac_cheatnames.Checked = False
        End If

        Select Case Read("belvifen_ac_cheatnames_bantype")
            Case 0
                belvifen_ac_cheatnames_bantype.SelectedIndex = 1
            Case 1
                belvifen_ac_cheatnames_bantype.SelectedIndex = 2
            Case 2
                belvifen_ac_cheatnames_bantype.SelectedIndex = 3
            Case 3
                belvifen_ac_cheatnames_bantype.SelectedIndex = 4
            Case 4
                belvifen_ac_cheatnames_bantype.SelectedIndex = 5
            Case 5
                belvifen_ac_cheatnames_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_cheatnames_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_cheatnames_bantime.Value = Read("belvifen_ac_cheatnames_bantime")

        Select Case Read("belvifen_ac_cheatnames_bansay")
            Case 0
                belvifen_ac_cheatnames_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_cheatnames_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_cheatnames_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_cheatnames_bansay.SelectedIndex = 0
        End Select

        BanTimes.Add(belvifen_ac_cheatnames_bantime)
        BanTypes.Add(belvifen_ac_cheatnames_bantype)
        BanSays.Add(belvifen_ac_cheatnames_bansay)
    End Sub

    ''' <summary>
    ''' Loads the bunny hop section, which adds a warning count and a warning-say list, and
    ''' registers only its ban time and ban say controls.
    ''' </summary>
    Private Sub BunnyHopLoad()
        Loader.Progress.Value = 24
        Loader.Progress.Update()
        On Error Resume Next

        If Read("belvifen_ac_bhop") = 1 Then
            belvifen_ac_bhop.Checked = True
        Else
            belvifen_ac_bhop.Checked = False
        End If

        ' The warning count uses the same unchecked numeric assignment as the ban time below.
        belvifen_ac_bhop_warn.Value = Read("belvifen_ac_bhop_warn")

        ' This list's stored values start one lower than the other ban-type lists, at -1: stored
        ' -1 to 4 select indexes 1 to 6, so a stored 2 selects index 4. A stored 5 also selects
        ' index 6, and anything else selects index 0.
        Select Case Read("belvifen_ac_bhop_bantype")
            Case -1
                belvifen_ac_bhop_bantype.SelectedIndex = 1
            Case 0
                belvifen_ac_bhop_bantype.SelectedIndex = 2
            Case 1
                belvifen_ac_bhop_bantype.SelectedIndex = 3
            Case 2
                belvifen_ac_bhop_bantype.SelectedIndex = 4
            Case 3
                belvifen_ac_bhop_bantype.SelectedIndex = 5
            Case 4
                belvifen_ac_bhop_bantype.SelectedIndex = 6
            Case 5
                belvifen_ac_bhop_bantype.SelectedIndex = 6
            Case Else
                belvifen_ac_bhop_bantype.SelectedIndex = 0
        End Select

        belvifen_ac_bhop_bantime.Value = Read("belvifen_ac_bhop_bantime")

        Select Case Read("belvifen_ac_bhop_bansay")
            Case 0
                belvifen_ac_bhop_bansay.SelectedIndex = 0
            Case 1
                belvifen_ac_bhop_bansay.SelectedIndex = 1
            Case 2
                belvifen_ac_bhop_bansay.SelectedIndex = 2
            Case Else
                belvifen_ac_bhop_bansay.SelectedIndex = 0
        End Select

        ' The warning-say list maps 1 and 2 to the same index and everything else, including 0, to
        ' index 0.
        Select Case Read("belvifen_ac_bhop_warnsay")
            Case 1
                belvifen_ac_bhop_warnsay.SelectedIndex = 1
            Case 2
                belvifen_ac_bhop_warnsay.SelectedIndex = 2
            Case Else
                belvifen_ac_bhop_warnsay.SelectedIndex = 0
        End Select

        ' Only the ban time and ban say controls are added here, so across these methods BanTypes
        ' ends up holding one control fewer than BanTimes and BanSays.
        BanTimes.Add(belvifen_ac_bhop_bantime)
        BanSays.Add(belvifen_ac_bhop_bansay)
    End Sub


#End Region
#End Region
#End Region
End Class
