''' <summary>
''' Checks that the main form's mass-edit buttons write one value into every per-detection field of
''' one kind at once. Each test gathers the fields by name suffix and pins their count at 13, so an
''' empty or shrunken list cannot pass Assert.All unnoticed. It then clicks the buttons and checks
''' every gathered field.
''' </summary>
Public Class MassEditTests
    Inherits Stand

    ''' <summary>
    ''' Walks all nested controls, keeps those whose name ends in Suffix and casts them to T. ToList
    ''' forces the cast, so a matching control of another type throws here.
    ''' </summary>
    Private Shared Function Fields(Of T As Control)(ByVal Form As Form, ByVal Suffix As String) As List(Of T)
        Return AllControls(Form).Where(Function(Field) Field.Name.EndsWith(Suffix)).Cast(Of T).ToList()
    End Function

    <Fact>
    Public Sub BanTimeSetsEveryTimeFieldIncludingATypedOne()
        Dim Form = StartForm()
        Dim Times = Fields(Of NumericUpDown)(Form, "_bantime")
        Assert.Equal(13, Times.Count)

        Form.ban518400.PerformClick()
        Assert.All(Times, Sub(Field) Assert.Equal(518400D, Field.Value))
        Form.ban0.PerformClick()
        Assert.All(Times, Sub(Field) Assert.Equal(0D, Field.Value))

        ' The typed value goes through the MyTime dialog, which must hide on confirm. 999999999
        ' only sticks if every field's Maximum allows it.
        Form.MyBanTime.PerformClick()
        Dim Typed = Global.Config.My.MyProject.Forms.MyTime
        Assert.True(Typed.Visible)
        Typed.MyTimeValue.Value = 999999999
        Typed.MyTimeIsOk.PerformClick()
        Assert.False(Typed.Visible)
        Assert.All(Times, Sub(Field) Assert.Equal(999999999D, Field.Value))
    End Sub

    <Fact>
    Public Sub AnnouncementSetsEveryAnnouncementList()
        Dim Form = StartForm()
        Dim Says = Fields(Of ComboBox)(Form, "_bansay")
        Assert.Equal(13, Says.Count)

        Form.HUDMessage.PerformClick()
        Assert.All(Says, Sub(Field) Assert.Equal(2, Field.SelectedIndex))
        Form.LogsOnly.PerformClick()
        Assert.All(Says, Sub(Field) Assert.Equal(0, Field.SelectedIndex))
    End Sub

    <Fact>
    Public Sub PunishmentTypeSetsEveryTypeListButBunnyHops()
        Dim Form = StartForm()
        Dim Types = Fields(Of ComboBox)(Form, "_bantype")
        Assert.Equal(13, Types.Count)

        Form.AMXBans.PerformClick()
        ' The bhop list is left out and expected at index 1 instead of 4.
        Assert.All(Types.Where(Function(Field) Field IsNot Form.belvifen_ac_bhop_bantype), Sub(Field) Assert.Equal(4, Field.SelectedIndex))
        Assert.Equal(1, Form.belvifen_ac_bhop_bantype.SelectedIndex)
        Form.MyPunish.PerformClick()
        Assert.Equal(6, Form.belvifen_ac_ff_bantype.SelectedIndex)
    End Sub
End Class
