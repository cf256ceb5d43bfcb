''' <summary>
''' Edits settings of each control kind and saves them. It then checks the written lines and that a
''' fresh form reads the same values back.
''' </summary>
Public Class SaveTests
    Inherits Stand

    <Fact>
    Public Sub SaveAllWritesEverySettingBackAndReadsTheSame()
        ' Swapping the password line for a foreign cvar checks that saving appends a missing
        ' setting at the end and leaves unknown lines as they are.
        ReplaceLine(ConfigFile, "belvifen_ac_sql_pass ""secret""", "amx_other_cvar 5")
        Dim Form = StartForm()
        Form.belvifen_ac_sh.Checked = True
        Form.belvifen_ac_spinh_maxangle.Value = 900
        Form.belvifen_ac_cmdflood_checktime.Value = 1.25D
        Form.belvifen_ac_site.Text = "http://new.example/"
        Form.belvifen_ac_sql_pass.Text = "p@ss"
        ' List indexes are mapped, not written raw: spinh index 0 saves as -1, bhop index 6 as 4
        ' and cdhack index 2 as 3, and loading maps them back.
        Form.belvifen_ac_spinh_bantype.SelectedIndex = 0
        Form.belvifen_ac_bhop_bantype.SelectedIndex = 6
        Form.belvifen_ac_cdhack_detect.SelectedIndex = 2
        Form.belvifen_ac_dd_type.SelectedIndex = 0
        Form.belvifen_ac_cheatkey_flagimmun.Text = "z"

        Form.Menu_SaveALL.PerformClick()

        Dim Lines As String() = IO.File.ReadAllLines(ConfigFile)
        Assert.Contains("belvifen_ac_sh ""1""", Lines)
        Assert.Contains("belvifen_ac_spinh_maxangle ""900""", Lines)
        Assert.Contains("belvifen_ac_cmdflood_checktime ""1.25""", Lines)
        Assert.Contains("belvifen_ac_site ""http://new.example/""", Lines)
        Assert.Contains("belvifen_ac_spinh_bantype ""-1""", Lines)
        Assert.Contains("belvifen_ac_bhop_bantype ""4""", Lines)
        Assert.Contains("belvifen_ac_cdhack_detect ""3""", Lines)
        Assert.Contains("belvifen_ac_dd_type ""0""", Lines)
        Assert.Contains("belvifen_ac_cheatkey_flagimmun ""z""", Lines)
        Assert.Contains("amx_other_cvar 5", Lines)
        Assert.Equal("belvifen_ac_sql_pass ""p@ss""", Lines.Last())
        ' The comment above an untouched setting survives. Exactly 98 prefixed lines means no
        ' setting was duplicated or dropped, the appended one included.
        Assert.Equal("// Предел скорости (1-9999)", Lines(Array.IndexOf(Lines, "belvifen_ac_sh_secdist ""350""") - 1))
        Assert.Equal(98, Lines.Count(Function(Line) Line.StartsWith("belvifen_ac_")))

        ' Closing disposes the default instance, so StartForm builds a new form that loads from
        ' the saved file.
        Form.Close()
        Dim Reread = StartForm()
        Assert.True(Reread.belvifen_ac_sh.Checked)
        Assert.Equal(900D, Reread.belvifen_ac_spinh_maxangle.Value)
        Assert.Equal(1.25D, Reread.belvifen_ac_cmdflood_checktime.Value)
        Assert.Equal("p@ss", Reread.belvifen_ac_sql_pass.Text)
        Assert.Equal(0, Reread.belvifen_ac_spinh_bantype.SelectedIndex)
        Assert.Equal(6, Reread.belvifen_ac_bhop_bantype.SelectedIndex)
        Assert.Equal(2, Reread.belvifen_ac_cdhack_detect.SelectedIndex)
        Assert.Equal("z", Reread.belvifen_ac_cheatkey_flagimmun.Text)
    End Sub
End Class
