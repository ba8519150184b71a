''' <summary>
''' On load, points the MediaGuida player at howto.mp4 in the application's startup folder, and one
''' button passes a fixed web address to Process.Start, which opens it with the system's default
''' handler.
''' </summary>
Public Class WindowsMediaPlayerSettings
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub BunifuThinButton22_Click(sender As Object, e As EventArgs) Handles BunifuThinButton22.Click
        Process.Start("https://poll.example/player-vote")
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub WindowsMediaPlayerSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MediaGuida.URL = Application.StartupPath + "/howto.mp4"
    End Sub
End Class
