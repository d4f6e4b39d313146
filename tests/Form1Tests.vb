''' <summary>
''' Builds the main window through the same non-public steps the application framework uses, then
''' checks that its text, buttons, pictures and icon load from resources and that each button writes
''' its own URI to the console. Every test calls MainForm for a fresh form. The click test swaps
''' Console.Out for a StringWriter and restores it in Finally, so later output reaches the real
''' console even if the click throws.
''' </summary>
Public Class Form1Tests

    ' Runs the program's start as My.MyApplication.Main does, up to the main window it names.
    Private Shared Function MainForm() As Form
        Dim appType = GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        ' Passing True lets Activator use the type's non-public constructor.
        Dim app = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm assigns MainForm, so it must run before that property is read;
        ' otherwise the property would return Nothing.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
    End Function

    <Fact>
    Public Sub StartOpensForm1FromItsResources()
        Dim form = MainForm()

        Assert.IsType(Of WindowsApplication1.Form1)(form)
        Assert.Equal("SYTAVEL RolePlay Server", form.Text)
        Assert.Equal(14, form.Controls.OfType(Of Button)().Count())
        ' Nine of the fourteen buttons carry a background image, so five have none.
        Assert.Equal(9, form.Controls.OfType(Of Button)().Count(Function(b) b.BackgroundImage IsNot Nothing))
        Assert.All(form.Controls.OfType(Of PictureBox)(), Sub(p) Assert.NotNull(p.Image))
        Assert.IsType(Of Drawing.Icon)(New ComponentModel.ComponentResourceManager(GetType(WindowsApplication1.Form1)).GetObject("$this.Icon"))
    End Sub

    <Theory>
    <InlineData("Button1", "discord://connect/invite/exampleinvite")>
    <InlineData("Button2", "https://www.twitch.tv/examplestreamer")>
    <InlineData("Button3", "https://www.youtube.com/channel/UCexamplechannel?")>
    <InlineData("Button4", "https://twitter.com/examplestreamer")>
    <InlineData("Button5", "https://www.instagram.com/examplestreamer/")>
    <InlineData("Button6", "https://discordapp.com/channels/100000000000000001/100000000000000002")>
    <InlineData("Button7", "https://www.bynogame.com/destekle/examplestreamer")>
    <InlineData("Button8", "https://www.oyunfor.com/twitch-donate/examplestreamer")>
    <InlineData("Button9", "fivem://connect/gameserver.example:30125")>
    <InlineData("Button10", "https://gameserver.example")>
    <InlineData("Button11", "ts3server://203.0.113.10:1657/")>
    <InlineData("Button12", "https://github.com//exampleuser/serverlauncher/archive/master.zip")>
    <InlineData("Button13", "https://files.teamspeak-services.com/releases/client/3.3.0/TeamSpeak3-Client-win64-3.3.0.exe")>
    <InlineData("Button14", "https://cdn.discordapp.com/attachments/100000000000000003/100000000000000004/tokovoip_1_2_2.ts3_plugin")>
    Public Sub EachButtonHandsOnItsOwnUri(buttonName As String, uri As String)
        Dim form = MainForm()
        Dim button = CType(form.Controls(buttonName), Button)
        Dim output As New IO.StringWriter()
        Dim standardOutput = Console.Out
        Console.SetOut(output)
        ' PerformClick raises Click only when the button can be selected, which needs a shown
        ' form.
        form.Show()
        Try
            button.PerformClick()
        Finally
            Console.SetOut(standardOutput)
            form.Close()
        End Try

        ' Expects exactly one line, so a click that writes nothing, or writes twice, fails.
        Assert.Equal(uri & Environment.NewLine, output.ToString())
    End Sub
End Class
