''' <summary>
''' Shows the running program's version in Label2 as the page loads, and opens the author's site in
''' the default browser when BunifuThinButton21 is clicked.
''' </summary>
Public Class Aggiornamenti
    Private Sub Aggiornamenti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = "Versione in uso: " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub BunifuThinButton21_Click(sender As Object, e As EventArgs) Handles BunifuThinButton21.Click
        ' Le nuove versioni sono pubblicate sul sito dell'autore.
        Process.Start("https://author-site.example/home")
    End Sub
End Class
