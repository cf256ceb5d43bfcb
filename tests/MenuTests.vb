''' <summary>
''' Checks that Menu_ReOpen reloads settings from the file as it now stands. It also checks that the
''' setup wizard keeps later tabs locked until each step's button is used.
''' </summary>
Public Class MenuTests
    Inherits Stand

    <Fact>
    Public Sub ReOpenShowsTheFileAsItIsNow()
        Dim Form = StartForm()
        ' The edits land after the form has loaded, so they can reach the controls only through
        ' the reopen.
        ReplaceLine(ConfigFile, "belvifen_ac_sh ""0""", "belvifen_ac_sh ""1""")
        ReplaceLine(ConfigFile, "belvifen_ac_site ""http://cs.example/""", "belvifen_ac_site ""http://other.example/""")

        Form.Menu_ReOpen.PerformClick()

        Assert.True(Form.belvifen_ac_sh.Checked)
        Assert.Equal("http://other.example/", Form.belvifen_ac_site.Text)
    End Sub

    <Fact>
    Public Sub WizardUnlocksItsStepsInOrder()
        Dim Wizard As New Global.Config.WizardForm
        Wizard.Show()
        ' Jumping ahead is undone: the tab falls back to 0 here and to 2 at the later step.
        Wizard.Wizard.SelectedIndex = 1
        Assert.Equal(0, Wizard.Wizard.SelectedIndex)

        Wizard.wizard_begin.PerformClick()
        Assert.Equal(1, Wizard.Wizard.SelectedIndex)
        Assert.False(Wizard.wizard_get_step2.Enabled)
        ' The step 2 button stays disabled until a build is chosen.
        Wizard.wizard_build.SelectedIndex = 2
        Assert.True(Wizard.wizard_get_step2.Enabled)

        Wizard.wizard_get_step2.PerformClick()
        Assert.Equal(2, Wizard.Wizard.SelectedIndex)
        Wizard.Wizard.SelectedIndex = 3
        Assert.Equal(2, Wizard.Wizard.SelectedIndex)
        Wizard.wizard_get_step3.PerformClick()
        Assert.Equal(3, Wizard.Wizard.SelectedIndex)
    End Sub
End Class
