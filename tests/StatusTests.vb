''' <summary>
''' Checks how the plugin's line in plugins.ini maps to plugin_status, and how the compat field
''' reports the plugin binary. It also checks that both checks can be switched off across starts,
''' and how saving rewrites that line.
''' </summary>
Public Class StatusTests
    Inherits Stand

    <Fact>
    Public Sub StatusIsReadFromEachFormOfLine()
        Dim Form = StartForm()
        Assert.Equal(2, Form.plugin_status.SelectedIndex)

        ' A line for another plugin gives 0, and a leading semicolon gives 1 even with a flag. A
        ' bare name gives 2, debug 3 and paused 4, and text after a later semicolon is ignored.
        Dim Cases As New Dictionary(Of String, Integer) From {
            {"admin.amxx", 0}, {";belvifen_ac.amxx", 1}, {"; belvifen_ac.amxx debug", 1}, {"belvifen_ac.amxx", 2},
            {"belvifen_ac.amxx debug", 3}, {"belvifen_ac.amxx paused", 4}, {"belvifen_ac.amxx ; debug build", 2}}
        For Each Example In Cases
            IO.File.WriteAllLines(PluginsFile, {"; Плагины", Example.Key, "statsx.amxx"})
            Form.Menu_ReOpen.PerformClick()
            ' The line under test serves as the failure message.
            Assert.True(Example.Value = Form.plugin_status.SelectedIndex, Example.Key)
        Next
        ' No plugins file at all gives 0.
        IO.File.Delete(PluginsFile)
        Form.Menu_ReOpen.PerformClick()
        Assert.Equal(0, Form.plugin_status.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CompatibilityComparesThePluginsMD5()
        Dim Form = StartForm()
        Assert.Equal("Не совместим (нужна 1.23 Release)", Form.plugin_compat.Text)

        ' Without the binary there is nothing to compare, so the undetermined text is shown.
        IO.File.Delete("addons/amxmodx/plugins/belvifen_ac.amxx")
        Form.Menu_ReOpen.PerformClick()
        Assert.Equal("<Не определено>", Form.plugin_compat.Text)
    End Sub

    <Fact>
    Public Sub ACheckTurnedOffIsSkippedAndKeptForTheNextStart()
        Dim Form = StartForm()
        Form.MenuPluginStatus.PerformClick()
        Form.MenuPluginCompat.PerformClick()
        Form.Menu_ReOpen.PerformClick()
        Assert.Equal(-1, Form.plugin_status.SelectedIndex)
        Assert.Equal("<Не определено>", Form.plugin_compat.Text)

        ' The off state outlives the form; Stand.Dispose resets both settings to 1 for other
        ' tests.
        Form.Close()
        Dim NextStart = StartForm()
        Assert.False(NextStart.MenuPluginStatus.Checked)
        Assert.False(NextStart.MenuPluginCompat.Checked)
        Assert.Equal(-1, NextStart.plugin_status.SelectedIndex)
        NextStart.MenuPluginStatus.PerformClick()
        NextStart.Menu_ReOpen.PerformClick()
        Assert.True(NextStart.MenuPluginStatus.Checked)
        Assert.Equal(2, NextStart.plugin_status.SelectedIndex)
    End Sub

    <Fact>
    Public Sub SaveAllWritesTheStatusInPlace()
        Dim Form = StartForm()
        Dim Before As String() = IO.File.ReadAllLines(PluginsFile)
        Dim Place As Integer = Array.IndexOf(Before, "belvifen_ac.amxx")
        Dim Written As String() = {"", ";belvifen_ac.amxx", "belvifen_ac.amxx", "belvifen_ac.amxx debug", "belvifen_ac.amxx paused"}
        ' Counting down makes each save rewrite the previous status's form of the line, keeping
        ' the same index and the same line count.
        For Status As Integer = 4 To 1 Step -1
            Form.plugin_status.SelectedIndex = Status
            Form.Menu_SaveALL.PerformClick()
            Dim Lines As String() = IO.File.ReadAllLines(PluginsFile)
            Assert.Equal(Written(Status), Lines(Place))
            Assert.Equal(Before.Length, Lines.Length)
        Next

        ' Status 0 removes the line, here starting from the commented form left by status 1.
        Form.plugin_status.SelectedIndex = 0
        Form.Menu_SaveALL.PerformClick()
        Assert.Equal(Before.Where(Function(Line) Line <> "belvifen_ac.amxx"), IO.File.ReadAllLines(PluginsFile))
    End Sub
End Class
