Imports Tulpep
Imports Tulpep.NotificationWindow
''' <summary>
''' Main frameless window. Each page is a form hosted as a child control, and only one page stays
''' open at a time because each handler closes the others.
''' </summary>
Public Class DrabeLor
    ''' <summary>
    ''' x and y hold the cursor offset from the form's top-left corner, taken on MouseDown. For
    ''' example, a form at (100,50) clicked at (130,60) gives (30,10), and dragging the cursor to
    ''' (230,160) moves the form to (200,150).
    ''' </summary>
    Dim NuovoPunto As Point, x, y As Integer
    ''' <summary>
    ''' FormClosing cancels the close and hides to the tray unless this is True. Only the tray
    ''' Chiudi item sets it.
    ''' </summary>
    Dim closeform As Boolean = False
    ''' <summary>
    ''' This page is always shown maximised, so the maximise toggle is disabled while it is open.
    ''' </summary>
    Private Sub AltreFunzioni_bt_Click(sender As Object, e As EventArgs) Handles AltreFunzioni_bt.Click, Button5.Click
        Label5.Enabled = False
        WindowState = FormWindowState.Maximized
        With AltreFunzioni
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(AltreFunzioni) 'Panel3 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        Calc_bt.BackColor = Color.Transparent
        AltreFunzioni_bt.BackColor = Color.FromArgb(192, 64, 0)
        Aggiornamenti.Close()
        Calcolatrice.Close()
        Impostazioni.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Close()
    End Sub

    Private Sub Label4_MouseHover(sender As Object, e As EventArgs) Handles Label4.MouseHover
        Label4.BackColor = Color.Red
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' When maximised, both menu toggles are hidden, so the menu can only be collapsed or expanded
    ''' at normal size. Calcolatrice is kept in the same state.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

        If WindowState = FormWindowState.Normal Then
            WindowState = FormWindowState.Maximized
            Label5.Text = "⊠"
            Calcolatrice.WindowState = FormWindowState.Maximized
            PictureBox1.Visible = False
            PictureBox2.Visible = False
        Else
            WindowState = FormWindowState.Normal
            Label5.Text = "▢"
            Calcolatrice.WindowState = FormWindowState.Normal
            If Menu.Visible = False Then
                PictureBox2.Visible = True
            End If
            If Menu.Visible = True Then
                PictureBox1.Visible = True
            End If
        End If

    End Sub

    Private Sub Label5_MouseHover(sender As Object, e As EventArgs) Handles Label5.MouseHover
        Label5.BackColor = Color.Maroon
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.Transparent
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Label6_MouseHover(sender As Object, e As EventArgs) Handles Label6.MouseHover
        Label6.BackColor = Color.Maroon
    End Sub
    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.Transparent
    End Sub

    Private Sub Calc_bt_Click(sender As Object, e As EventArgs) Handles Calc_bt.Click, Button4.Click
        Label5.Enabled = True
        With Calcolatrice
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Calcolatrice) 'Panel3 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        AltreFunzioni_bt.BackColor = Color.Transparent
        Calc_bt.BackColor = Color.FromArgb(192, 64, 0)
        Aggiornamenti.Close()
        AltreFunzioni.Close()
        Impostazioni.Close()
    End Sub

    Private Sub Panel4_MouseDown(sender As Object, e As EventArgs) Handles Panel4.MouseDown
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' The calculator is the start page, so its menu button starts highlighted.
    ''' </summary>
    Private Sub DrabeLor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Calc_bt.BackColor = Color.FromArgb(192, 64, 0)
        With Calcolatrice
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Calcolatrice)
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The updates page forces a maximised window, so Label5 shows the maximised glyph and is
    ''' disabled. Neither menu button is highlighted.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click, Label16.Click
        Label5.Text = "⊠"
        Label5.Enabled = False
        WindowState = FormWindowState.Maximized
        Calcolatrice.Close()
        AltreFunzioni.Close()
        Impostazioni.Close()
        With Aggiornamenti
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Aggiornamenti) 'Panel3 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        Calc_bt.BackColor = Color.Transparent
        AltreFunzioni_bt.BackColor = Color.Transparent
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Menu.Visible = True Then
            Menu.Visible = False
            ' The 198 and 201 pixel shifts must match the reverse shifts in PictureBox2_Click, or
            ' the panels drift. The Visible check stops the same shift being applied twice.
            Panel4.Left -= 198
            Panel4.Width = 611
            Panel4.Height = 41
            Panel3.Left -= 201
            Panel3.Width = 614
            Panel3.Height = 485
            PictureBox2.Visible = True
            PictureBox1.Visible = False
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If Menu.Visible = False Then
            Menu.Visible = True
            ' This undoes PictureBox1_Click and restores the 413 pixel widths of the expanded
            ' layout.
            Panel4.Left += 198
            Panel4.Width = 413
            Panel4.Height = 41
            Panel3.Left += 201
            Panel3.Width = 413
            Panel3.Height = 485
            PictureBox2.Visible = False
            PictureBox1.Visible = True
        End If
    End Sub

    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        ' Only a left-button drag moves the window, so moves without a press are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NuovoPunto = MousePosition
            NuovoPunto.X -= x
            NuovoPunto.Y -= y
            Location = NuovoPunto
        End If
    End Sub

    ''' <summary>
    ''' Restores from the tray straight to the calculator page at normal size, whichever page was
    ''' open before.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Impostazioni.Close()
        Show()
        Show()
        Label5.Enabled = True
        With Calcolatrice
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Calcolatrice)
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        AltreFunzioni_bt.BackColor = Color.Transparent
        Calc_bt.BackColor = Color.FromArgb(192, 64, 0)
        Calcolatrice.WindowState = FormWindowState.Normal
        WindowState = FormWindowState.Normal
        Label5.Text = "▢"
        Aggiornamenti.Close()
        AltreFunzioni.Close()
        Impostazioni.Close()
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Must be set before Application.Exit, which raises FormClosing. Otherwise the handler
        ' would cancel the exit and hide the window again.
        closeform = True
        Application.Exit()
    End Sub

    Private Sub CalcolatriceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalcolatriceToolStripMenuItem.Click
        Impostazioni.Close()
        Show()
        Label5.Enabled = True
        With Calcolatrice
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Calcolatrice)
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        AltreFunzioni_bt.BackColor = Color.Transparent
        Calc_bt.BackColor = Color.FromArgb(192, 64, 0)
        Calcolatrice.WindowState = FormWindowState.Normal
        WindowState = FormWindowState.Normal
        Label5.Text = "▢"
        Aggiornamenti.Close()
        AltreFunzioni.Close()
        Impostazioni.Close()
    End Sub

    Private Sub AltreFunzioniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltreFunzioniToolStripMenuItem.Click
        Impostazioni.Close()
        Show()
        Label5.Enabled = False
        WindowState = FormWindowState.Maximized
        With AltreFunzioni
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(AltreFunzioni) 'Panel3 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        Calc_bt.BackColor = Color.Transparent
        AltreFunzioni_bt.BackColor = Color.FromArgb(192, 64, 0)
        Aggiornamenti.Close()
        Calcolatrice.Close()
        Impostazioni.Close()
    End Sub

    Private Sub ControllaAggiornamentiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControllaAggiornamentiToolStripMenuItem.Click
        Impostazioni.Close()
        Show()
        Label5.Text = "⊠"
        Label5.Enabled = False
        WindowState = FormWindowState.Maximized
        Calcolatrice.Close()
        AltreFunzioni.Close()
        Impostazioni.Close()
        With Aggiornamenti
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Panel3.Controls.Add(Aggiornamenti) 'Panel3 fa da ContainerControl per il form
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
        Calc_bt.BackColor = Color.Transparent
        AltreFunzioni_bt.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL opens it in the default browser.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click, Label17.Click
        Dim sitoweb As String = "https://survey.example/form/feedback"
        Process.Start(sitoweb)

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click, Label18.Click
        Dim sitoweb As String = "https://author-site.example/home"
        Process.Start(sitoweb)
    End Sub

    ''' <summary>
    ''' Impostazioni is added to the form itself rather than Panel3, so it covers the menu as well.
    ''' The page handlers close it when switching.
    ''' </summary>
    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        WindowState = FormWindowState.Maximized
        With Impostazioni
            .TopLevel = False 'Imposta TopLevel  False così che il form sia un control per il ContainerControl  
            Controls.Add(Impostazioni) 'il form principale fa da ContainerControl
            .BringToFront() 'Assicurati che il form sia davanti a qualsiasi altro control  
            .Show()
        End With
    End Sub

    Private Sub Menu_Paint(sender As Object, e As PaintEventArgs) Handles Menu.Paint
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        openMusic.DefaultExt = "*.mp3"
        openMusic.Filter = "Audio file (*.mp3)|*.mp3|Wav file (*.wav)|*.wav|All files (*.*)|*.*|Demo Studio Application Files (*Vai a impostazioni -> Windows Media Player -> guide* per informazioni) (*.ctappf)|*.ctappf"
        ' Cancel, or an empty FileName, means no file has been chosen, and the player is left as it is.
        If openMusic.ShowDialog() <> DialogResult.OK OrElse openMusic.FileName = "" Then
            'Nothing
        Else
            ' Stops current playback before the new URL is assigned.
            Media.Ctlcontrols.stop()
            Media.URL = openMusic.FileName
            Media.settings.autoStart = True
        End If
    End Sub

    ''' <summary>
    ''' While closeform is False, closing is cancelled and the window is hidden and minimised, so
    ''' the app keeps running from the tray icon.
    ''' </summary>
    Private Sub DrabeLor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing, Me.FormClosing
        If closeform = False Then
            e.Cancel = True
            Hide()
            Me.WindowState = FormWindowState.Minimized
            ' Button1's text is used as a one-shot flag. The notice shows only while it reads "1",
            ' as loaded from resources, and it is then set to "2", so later hides stay silent.
            If Button1.Text = "1" Then
                Dim popup As New PopupNotifier()
                ' Image.FromFile throws if Notification.png is missing from the startup folder.
                popup.Image = Image.FromFile(Application.StartupPath & "/Notification.png")
                popup.HeaderColor = Color.FromArgb(128, 64, 0)
                popup.BorderColor = Color.FromArgb(128, 64, 0)
                popup.BodyColor = Color.FromArgb(255, 128, 0)
                popup.TitleFont = New Font("Orbitron", 16, FontStyle.Bold)
                popup.TitleColor = Color.Black
                popup.TitleText = "Background"
                popup.ContentFont = New Font("Orbitron", 9, FontStyle.Regular)
                popup.ContentColor = Color.Black
                popup.ContentText = "L'applcazione è eseguita in background. Per chiudere l'app, apri la barra delle icone nascoste e col tasto destro del mouse seleziona chiudi"
                Button1.Text = "2"
                popup.Popup() 'evento che mostra il popup
            End If
        End If
    End Sub
End Class
