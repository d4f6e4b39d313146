''' <summary>
''' Each button opens one fixed link through Process.Start. Web pages go to the browser, custom
''' schemes go to whatever app has registered them, and direct file links start a download. The
''' handlers share no state and can be clicked in any order.
''' </summary>
Public Class Form1

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start("https://www.bynogame.com/destekle/examplestreamer")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Process.Start("https://www.oyunfor.com/twitch-donate/examplestreamer")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Process.Start("https://gameserver.example")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This scheme works only where a desktop client has registered it. If none has,
        ' Process.Start throws, and nothing in this handler catches the exception.
        Process.Start("discord://connect/invite/exampleinvite")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://www.twitch.tv/examplestreamer")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://www.youtube.com/channel/UCexamplechannel?")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("https://twitter.com/examplestreamer")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start("https://www.instagram.com/examplestreamer/")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://discordapp.com/channels/100000000000000001/100000000000000002")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The host and port are carried inside the URI, so the registered game client connects
        ' straight to that server instead of showing a page.
        Process.Start("fivem://connect/gameserver.example:30125")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' This uses the same pattern as the game link: the voice server's address and port are in
        ' the URI, so the client joins directly.
        Process.Start("ts3server://203.0.113.10:1657/")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' This downloads the repository's master branch as an archive rather than opening the
        ' project page.
        Process.Start("https://github.com//exampleuser/serverlauncher/archive/master.zip")
    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The link points at one pinned installer release. The version appears twice in the path,
        ' so both places must change together.
        Process.Start("https://files.teamspeak-services.com/releases/client/3.3.0/TeamSpeak3-Client-win64-3.3.0.exe")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' This is a direct file download for the voice-client plugin, hosted as a chat attachment.
        Process.Start("https://cdn.discordapp.com/attachments/100000000000000003/100000000000000004/tokovoip_1_2_2.ts3_plugin")
    End Sub
End Class
