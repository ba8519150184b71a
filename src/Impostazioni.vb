Public Class Impostazioni
    ''' <summary>
    ''' The page covers the menu and the page area of the form that holds it, and leaves its title
    ''' bar (the top 41 pixels) free, so that the window can still be closed or minimised.
    ''' </summary>
    Private Sub Impostazioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetBounds(0, 41, Parent.ClientSize.Width, Parent.ClientSize.Height - 41)
    End Sub

    Private Sub BunifuThinButton21_Click(sender As Object, e As EventArgs) Handles BunifuThinButton21.Click
        With WindowsMediaPlayerSettings
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel1.Controls.Add(WindowsMediaPlayerSettings) 'Panel1 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
    End Sub
End Class
