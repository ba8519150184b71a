''' <summary>The window's title bar, its closing to the tray, the tray's handlers and the music player.</summary>
Public Class WindowTests

    ''' <summary>
    ''' The stub PopupNotifier titles each notice form with its TitleText, so this picks out the
    ''' notices whose title is Background.
    ''' </summary>
    Private Shared Function Notices() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(open) open.Text = "Background").ToList()
    End Function

    ''' <summary>
    ''' Label4 is the close label: it hides and minimises the window without disposing it, and only
    ''' the first close shows a notice.
    ''' </summary>
    <Fact>
    Public Sub ClosingHidesToTheTrayAndShowsTheNoticeOnlyTheFirstTime()
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() RunningProgram.Click(main.Label4))
            ' The notices are captured after the first close so the later check can compare the
            ' same form objects.
            Dim first = program.Read(Function() Notices())
            program.Do(Sub()
                           Assert.False(main.Visible)
                           Assert.False(main.IsDisposed)
                           Assert.Equal(FormWindowState.Minimized, main.WindowState)
                           Assert.Single(first)
                       End Sub)
            ' Showing the window again gives the second close a visible window to hide.
            program.Do(Sub() main.Show())
            program.Do(Sub() RunningProgram.Click(main.Label4))
            program.Do(Sub()
                           Assert.False(main.Visible)
                           ' A notice stays open for 3000 ms in the stub, so the first one may
                           ' still be open when this runs; Assert.All passes either way and fails
                           ' only on a notice that was not there before.
                           Assert.All(Notices(), Sub(notice) Assert.Contains(notice, first))
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' The test first opens Settings and closes to the tray; each item, looked up by name under
    ''' ApriToolStripMenuItem, must then show the window, close Settings, open its page in Panel3
    ''' and set the expected window state.
    ''' </summary>
    <Theory>
    <InlineData("CalcolatriceToolStripMenuItem", GetType(Global.DrabeLor.Calcolatrice), FormWindowState.Normal)>
    <InlineData("AltreFunzioniToolStripMenuItem", GetType(Global.DrabeLor.AltreFunzioni), FormWindowState.Maximized)>
    <InlineData("ControllaAggiornamentiToolStripMenuItem", GetType(Global.DrabeLor.Aggiornamenti), FormWindowState.Maximized)>
    Public Sub TrayMenuShowsTheWindowOnItsPage(item As String, page As Type, state As FormWindowState)
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() RunningProgram.Click(main.BunifuImageButton1))
            program.Do(Sub() RunningProgram.Click(main.Label4))
            program.Do(Sub() main.ApriToolStripMenuItem.DropDownItems(item).PerformClick())
            program.Do(Sub()
                           Assert.True(main.Visible)
                           ' The page type arrives as a Type, not a type parameter, so
                           ' RunningProgram.Page cannot be used; IsInstanceOfType and the disposed
                           ' check do the same filtering.
                           Assert.Single(main.Panel3.Controls.Cast(Of Control)().Where(Function(open) page.IsInstanceOfType(open) AndAlso Not open.IsDisposed))
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.Impostazioni)(main))
                           Assert.Equal(state, main.WindowState)
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Starts from the maximised Other functions page, so the double click has to restore both the
    ''' normal size and the calculator.
    ''' </summary>
    <Fact>
    Public Sub TrayDoubleClickShowsTheCalculatorAtNormalSize()
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() main.AltreFunzioni_bt.PerformClick())
            program.Do(Sub() RunningProgram.Click(main.Label4))
            ' Raise looks up by reflection a method OnMouseDoubleClick taking MouseEventArgs on
            ' the tray icon and calls it with a left double click at 0,0.
            program.Do(Sub() RunningProgram.Raise(main.NotifyIcon1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
            program.Do(Sub()
                           Assert.True(main.Visible)
                           Assert.NotNull(RunningProgram.Page(Of Global.DrabeLor.Calcolatrice)(main.Panel3))
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.AltreFunzioni)(main.Panel3))
                           Assert.Equal(FormWindowState.Normal, main.WindowState)
                           Assert.True(main.Label5.Enabled)
                           Assert.Equal(RunningProgram.Highlight, main.Calc_bt.BackColor)
                       End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TrayCloseEndsTheProgram()
        Using program As New RunningProgram()
            Dim main = program.Main
            ' Invoke is used directly instead of Do, because Do's Settle would invoke on the form
            ' after the program has ended and disposed it.
            main.Invoke(Sub() main.ChiudiToolStripMenuItem.PerformClick())
            ' Ended waits up to 10 seconds for the UI thread to finish, which it does once
            ' Application.Run returns.
            Assert.True(program.Ended)
            Assert.True(main.IsDisposed)
        End Using
    End Sub

    ''' <summary>
    ''' With collapsed True the menu is folded first with PictureBox1, to check that restoring
    ''' brings back the toggle that matches the folded menu.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub MaximiseToggleSwitchesSizeGlyphPageAndMenuToggles(collapsed As Boolean)
        Using program As New RunningProgram()
            Dim main = program.Main
            If collapsed Then program.Do(Sub() RunningProgram.Click(main.PictureBox1))
            program.Do(Sub() RunningProgram.Click(main.Label5))
            program.Do(Sub()
                           Assert.Equal(FormWindowState.Maximized, main.WindowState)
                           Assert.Equal("⊠", main.Label5.Text)
                           Assert.Equal(FormWindowState.Maximized, RunningProgram.Page(Of Global.DrabeLor.Calcolatrice)(main.Panel3).WindowState)
                           ' 485 and 413 are Panel3's height and Panel4's width in the normal,
                           ' expanded layout, so both panels must have grown.
                           Assert.True(main.Panel3.Height > 485 AndAlso main.Panel4.Width > 413)
                           ' Both menu toggles are hidden while maximised.
                           Assert.False(main.PictureBox1.Visible OrElse main.PictureBox2.Visible)
                       End Sub)
            program.Do(Sub() RunningProgram.Click(main.Label5))
            program.Do(Sub()
                           Assert.Equal(FormWindowState.Normal, main.WindowState)
                           Assert.Equal("▢", main.Label5.Text)
                           Assert.Equal(FormWindowState.Normal, RunningProgram.Page(Of Global.DrabeLor.Calcolatrice)(main.Panel3).WindowState)
                           ' 614 by 526 is the expanded menu width 201 plus Panel4's 413, by
                           ' Panel4's 41 plus Panel3's 485.
                           Assert.Equal(New Size(614, 526), main.ClientSize)
                           Assert.Equal(collapsed, main.PictureBox2.Visible)
                           Assert.Equal(Not collapsed, main.PictureBox1.Visible)
                       End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub MinimiseLabelMinimises()
        Using program As New RunningProgram()
            program.Do(Sub() RunningProgram.Click(program.Main.Label6))
            ' WindowState is read through Read so it is taken on the UI thread after the step has
            ' settled.
            Assert.Equal(FormWindowState.Minimized, program.Read(Function() program.Main.WindowState))
        End Using
    End Sub

    ''' <summary>
    ''' The pointer position and the event coordinates are set together so they agree: the point
    ''' 300,20 from the form's location is 99,20 in Panel4, which starts at x 201.
    ''' </summary>
    <Fact>
    Public Sub DraggingTheTitleBarWithTheLeftButtonMovesTheWindow()
        Using program As New RunningProgram()
            Dim main = program.Main
            Dim start = program.Read(Function() main.Location)
            program.Do(Sub()
                           Cursor.Position = start + New Size(300, 20)
                           RunningProgram.Raise(main.Panel4, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 99, 20, 0))
                           Cursor.Position = start + New Size(340, 50)
                           RunningProgram.Raise(main.Panel4, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 139, 50, 0))
                       End Sub)
            ' Moving 40 right and 30 down with the left button held must move the window by the
            ' same 40,30.
            Assert.Equal(start + New Size(40, 30), program.Read(Function() main.Location))
            program.Do(Sub()
                           Cursor.Position = start + New Size(400, 100)
                           RunningProgram.Raise(main.Panel4, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 199, 100, 0))
                       End Sub)
            ' A move with no button pressed must leave the window where the drag put it.
            Assert.Equal(start + New Size(40, 30), program.Read(Function() main.Location))
        End Using
    End Sub

    <Fact>
    Public Sub MenuCollapsesAndExpandsOnceEach()
        Using program As New RunningProgram()
            Dim main = program.Main
            ' The five layout values are read on the UI thread as one tuple, so Assert.Equal
            ' compares them all at once and shows them all on failure.
            Dim layout = Function() program.Read(Function() Tuple.Create(main.Menu.Visible, main.Panel4.Bounds, main.Panel3.Bounds, main.PictureBox1.Visible, main.PictureBox2.Visible))
            Dim expanded = Tuple.Create(True, New Rectangle(201, 0, 413, 41), New Rectangle(201, 41, 413, 485), True, False)
            ' Folded, the menu is hidden, Panel4 moves to x 3 and widens to 611, and Panel3 takes
            ' the full 614 width from x 0.
            Dim collapsed = Tuple.Create(False, New Rectangle(3, 0, 611, 41), New Rectangle(0, 41, 614, 485), False, True)
            Assert.Equal(expanded, layout())
            For Each click In {Tuple.Create(main.PictureBox1, collapsed), Tuple.Create(main.PictureBox1, collapsed),
                               Tuple.Create(main.PictureBox2, expanded), Tuple.Create(main.PictureBox2, expanded)}
                ' RunningProgram.Click raises OnClick even on a hidden picture box, so the second
                ' click of each pair checks that a repeated toggle changes nothing further.
                program.Do(Sub() RunningProgram.Click(click.Item1))
                Assert.Equal(click.Item2, layout())
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Label4 is expected to turn pure red under the pointer and Label5 and Label6 dark red, all
    ''' going back to Transparent on leave.
    ''' </summary>
    <Theory>
    <InlineData("Label4", 255, 0, 0)>
    <InlineData("Label5", 128, 0, 0)>
    <InlineData("Label6", 128, 0, 0)>
    Public Sub TitleBarLabelsLightUpUnderThePointer(name As String, red As Integer, green As Integer, blue As Integer)
        Using program As New RunningProgram()
            Dim label = program.Main.Panel4.Controls(name)
            program.Do(Sub() RunningProgram.Raise(label, "OnMouseHover", EventArgs.Empty))
            ' Colours are compared as ARGB values because Color equality also compares whether a
            ' colour is named, so a named colour would not equal one built with FromArgb.
            Assert.Equal(Color.FromArgb(red, green, blue).ToArgb(), program.Read(Function() label.BackColor.ToArgb()))
            program.Do(Sub() RunningProgram.Raise(label, "OnMouseLeave", EventArgs.Empty))
            Assert.Equal(Color.Transparent, program.Read(Function() label.BackColor))
        End Using
    End Sub

    <Fact>
    Public Sub MusicPlayerLoadsAChosenFileAndKeepsItsItemWithoutOne()
        ' An empty file is enough, since the stub player only shows the file name and plays
        ' nothing.
        Dim song = IO.Path.Combine(IO.Path.GetTempPath(), "canzone.mp3")
        IO.File.WriteAllBytes(song, {})
        Using program As New RunningProgram()
            Dim main = program.Main
            Dim choose = Sub(file As String)
                             ' Button2 opens a modal dialog and PerformClick blocks until it
                             ' closes, so this timer, started before the click, answers it 500 ms
                             ' later from inside the dialog's message loop.
                             Dim answer As New Windows.Forms.Timer With {.Interval = 500}
                             AddHandler answer.Tick, Sub()
                                                         ' Disposed on its first tick so the dialog is
                                                         ' answered only once.
                                                         answer.Dispose()
                                                         ' The dialog is taken as the last open form, the one
                                                         ' just shown.
                                                         Dim dialog = Application.OpenForms.Cast(Of Form)().Last()
                                                         If file Is Nothing Then
                                                             dialog.Close()
                                                         Else
                                                             ' The file name is typed into the dialog's focused
                                                             ' control and confirmed through its AcceptButton.
                                                             dialog.ActiveControl.Text = file
                                                             CType(dialog.AcceptButton, Button).PerformClick()
                                                         End If
                                                     End Sub
                             answer.Start()
                             main.Button2.PerformClick()
                         End Sub
            program.Do(Sub() choose(Nothing))
            ' Cancelling leaves URL unchanged, still empty from the start.
            Assert.Equal("", program.Read(Function() main.Media.URL))
            program.Do(Sub() choose(song))
            program.Do(Sub()
                           Assert.Equal(song, main.Media.URL)
                           ' The stub's settings.autoStart defaults to True, so setting URL marks
                           ' the item as playing, and the text shows only the file name.
                           Assert.Equal("In riproduzione: canzone.mp3", main.Media.Text)
                       End Sub)
        End Using
    End Sub
End Class
