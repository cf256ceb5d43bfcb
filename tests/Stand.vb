''' <summary>
''' Test helpers: each test works in a new temporary copy of stubs/cstrike, the game server's folder
''' that the program is started in, and starts the main form the way the program does.
''' </summary>
Public MustInherit Class Stand
    Implements IDisposable

    Protected Shared ReadOnly Here As String = IO.Path.GetDirectoryName(GetType(Stand).Assembly.Location)
    Protected Const ConfigFile As String = "addons/amxmodx/configs/belvifen_ac.cfg"
    Protected Const PluginsFile As String = "addons/amxmodx/configs/plugins.ini"

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        Dim Source As String = IO.Path.Combine(Here, "cstrike")
        For Each File As String In IO.Directory.GetFiles(Source, "*", IO.SearchOption.AllDirectories)
            Dim Target As String = Folder & File.Substring(Source.Length)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Target))
            IO.File.Copy(File, Target)
        Next
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>
    ''' The main form as My.Application makes it: the default instance, shown.
    ''' </summary>
    Protected Shared Function StartForm() As Global.Config.ConfigForm
        Dim Form As Global.Config.ConfigForm = Global.Config.My.MyProject.Forms.ConfigForm
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    Protected Shared Sub ReplaceLine(ByVal File As String, ByVal OldLine As String, ByVal NewLine As String)
        Dim Lines As String() = IO.File.ReadAllLines(File)
        Assert.Contains(OldLine, Lines)
        IO.File.WriteAllLines(File, Lines.Select(Function(Line) If(Line = OldLine, NewLine, Line)))
    End Sub

    Protected Shared Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(Child) {Child}.Concat(AllControls(Child)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open.Close()
        Next
        Global.Config.My.MySettings.Default.plugin_status = 1
        Global.Config.My.MySettings.Default.plugin_compat = 1
        Environment.CurrentDirectory = Here
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
