''' <summary>
''' Checks that starting the configuration form fills controls on every tab from the config file,
''' that fractional values load under a dot-decimal culture, and that every tip label has a hover
''' text. Each test builds its form with StartForm before inspecting controls.
''' </summary>
Public Class LoadTests
    Inherits Stand

    <Fact>
    Public Sub StartShowsTheFilesValuesOnEveryTab()
        ' The file's value is replaced with 500, beyond the field's range, before the form starts,
        ' so the load must leave the designer default in place.
        ReplaceLine(ConfigFile, "belvifen_ac_spinh_maxdetect ""15""", "belvifen_ac_spinh_maxdetect ""500""")
        Dim Form = StartForm()

        Assert.EndsWith("v.0.6", Form.Text)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(Open) TypeOf Open Is Global.Config.Loader)
        Assert.Equal("Анти-чит наказал игрока", Form.belvifen_ac_hudpunish.Text)
        Assert.Equal(2, Form.belvifen_ac_logtype.SelectedIndex)
        Assert.Equal("anticheat_db", Form.belvifen_ac_sql_db.Text)
        Assert.True(Form.belvifen_ac_ff.Checked)
        Assert.False(Form.belvifen_ac_sh.Checked)
        Assert.Equal(14D, Form.belvifen_ac_ff_max.Value)
        Assert.Equal(1800D, Form.belvifen_ac_spinh_maxangle.Value)
        Assert.Equal(0.35D, Form.belvifen_ac_fastps_ed.Value)
        Assert.Equal(0.5D, Form.belvifen_ac_cmdflood_checktime.Value)
        Assert.Equal(4, Form.belvifen_ac_cheatlist_bantype.SelectedIndex)
        Assert.Equal(1, Form.belvifen_ac_bhop_bantype.SelectedIndex)
        Assert.Equal(1, Form.belvifen_ac_ffx_detect.SelectedIndex)
        Assert.Equal("d", Form.belvifen_ac_cheatkey_flagimmun.Text)
        Assert.True(Form.belvifen_ac_filescheck.Checked)
        Assert.True(Form.belvifen_ac_wallhack_entity.Checked)
        ' 500 lies beyond the field's Maximum of 99: the designer's 20 stays.
        Assert.Equal(20D, Form.belvifen_ac_spinh_maxdetect.Value)
    End Sub

    <Fact>
    Public Sub FractionsLoadUnderADotCulture()
        Dim Culture = Threading.Thread.CurrentThread.CurrentCulture
        ' en-US uses a dot as its decimal separator, so the fractions must still load under it.
        ' The Finally block restores the thread's culture so later tests are unaffected.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
        Try
            Dim Form = StartForm()
            Assert.Equal(0.35D, Form.belvifen_ac_fastps_ed.Value)
            Assert.Equal(0.5D, Form.belvifen_ac_cmdflood_checktime.Value)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub EveryTipLabelHasATip()
        Dim Form = StartForm()

        Dim TipLabels = AllControls(Form).Where(Function(Tip) Tip.Name.EndsWith("_tip")).ToList()
        ' 52 matches the number of SetToolTip calls in TipsLoad, one per tip label.
        Assert.Equal(52, TipLabels.Count)
        Assert.All(TipLabels, Sub(Tip) Assert.False(String.IsNullOrWhiteSpace(Form.Tips.GetToolTip(Tip)), Tip.Name))
    End Sub
End Class
