''' <summary>
''' Each menu control opens its page in its place, with the window state, Label5 and highlight that
''' DrabeLor sets, and closes the other pages.
''' </summary>
Public Class PagesTests
    ''' <summary>
    ''' Starts on the Other functions page with Settings opened over it, so one click on either
    ''' calculator button has to close both.
    ''' </summary>
    <Theory>
    <InlineData("Calc_bt")>
    <InlineData("Button4")>
    Public Sub CalculatorButtonsOpenTheCalculator(name As String)
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() main.AltreFunzioni_bt.PerformClick())
            ' BunifuImageButton1 opens Settings; being a picture box it has no PerformClick, so
            ' RunningProgram.Click raises its OnClick by reflection.
            program.Do(Sub() RunningProgram.Click(main.BunifuImageButton1))
            ' Controls.Find with True searches nested containers too; Single fails if the name is
            ' missing or repeated.
            program.Do(Sub() CType(main.Controls.Find(name, True).Single(), Button).PerformClick())
            program.Do(Sub()
                           Assert.NotNull(RunningProgram.Page(Of Global.DrabeLor.Calcolatrice)(main.Panel3))
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.AltreFunzioni)(main.Panel3))
                           ' Settings is looked for among the form's own controls rather than in
                           ' Panel3, since that is where that page sits.
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.Impostazioni)(main))
                           ' Label5 is the maximise toggle; it stays enabled only while the
                           ' calculator is open, and the other pages disable it.
                           Assert.True(main.Label5.Enabled)
                           Assert.Equal(RunningProgram.Highlight, main.Calc_bt.BackColor)
                           Assert.Equal(Color.Transparent, main.AltreFunzioni_bt.BackColor)
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Starts from the updates page, which Label3 opens, so the test sees that page replaced.
    ''' </summary>
    <Theory>
    <InlineData("AltreFunzioni_bt")>
    <InlineData("Button5")>
    Public Sub OtherFunctionsButtonsOpenTheirPageMaximised(name As String)
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() RunningProgram.Click(main.Label3))
            program.Do(Sub() CType(main.Controls.Find(name, True).Single(), Button).PerformClick())
            program.Do(Sub()
                           Dim shown = RunningProgram.Page(Of Global.DrabeLor.AltreFunzioni)(main.Panel3)
                           Assert.True(shown.Visible)
                           ' The page is a child of Panel3, so its Bounds and Panel3's client
                           ' rectangle share coordinates; containment means the page covers all of
                           ' Panel3.
                           Assert.True(shown.Bounds.Contains(main.Panel3.ClientRectangle))
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.Calcolatrice)(main.Panel3))
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.Aggiornamenti)(main.Panel3))
                           ' These pages maximise the window and disable the size toggle Label5.
                           Assert.Equal(FormWindowState.Maximized, main.WindowState)
                           Assert.False(main.Label5.Enabled)
                           Assert.Equal(RunningProgram.Highlight, main.AltreFunzioni_bt.BackColor)
                           Assert.Equal(Color.Transparent, main.Calc_bt.BackColor)
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Label3 and Label16 both open the updates page, which highlights no menu button.
    ''' </summary>
    <Theory>
    <InlineData("Label3")>
    <InlineData("Label16")>
    Public Sub UpdateLabelsOpenTheUpdatesPage(name As String)
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() main.AltreFunzioni_bt.PerformClick())
            program.Do(Sub() RunningProgram.Click(main.Controls.Find(name, True).Single()))
            program.Do(Sub()
                           Dim shown = RunningProgram.Page(Of Global.DrabeLor.Aggiornamenti)(main.Panel3)
                           ' EndsWith because Label2 puts a caption before the version; the
                           ' version is read from the DrabeLor assembly under test.
                           Assert.EndsWith(Global.DrabeLor.My.MyProject.Application.Info.Version.ToString(), shown.Label2.Text)
                           Assert.Null(RunningProgram.Page(Of Global.DrabeLor.AltreFunzioni)(main.Panel3))
                           Assert.Equal(FormWindowState.Maximized, main.WindowState)
                           ' ⊠ is the glyph Label5 shows in the maximised state, as WindowTests
                           ' also checks.
                           Assert.Equal("⊠", main.Label5.Text)
                           Assert.False(main.Label5.Enabled)
                           Assert.Equal(Color.Transparent, main.Calc_bt.BackColor)
                           Assert.Equal(Color.Transparent, main.AltreFunzioni_bt.BackColor)
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' The expected bounds start at the bottom of the title bar Panel4 and run to the bottom of the
    ''' client area: with Panel4 ending at 41 and a client height of 800, the page spans y 41 to 800
    ''' across the full width.
    ''' </summary>
    <Fact>
    Public Sub SettingsCoverTheMenuAndPagesButNotTheTitleBar()
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() RunningProgram.Click(main.BunifuImageButton1))
            program.Do(Sub()
                           Dim shown = RunningProgram.Page(Of Global.DrabeLor.Impostazioni)(main)
                           Assert.Equal(FormWindowState.Maximized, main.WindowState)
                           Assert.Equal(New Rectangle(0, main.Panel4.Bottom, main.ClientSize.Width, main.ClientSize.Height - main.Panel4.Bottom), shown.Bounds)
                           ' In a Controls collection a lower child index is nearer the front, so
                           ' Settings must be drawn over Menu.
                           Assert.True(main.Controls.GetChildIndex(shown) < main.Controls.GetChildIndex(main.Menu))
                       End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Clicks BunifuThinButton21 on the Settings page, which adds WindowsMediaPlayerSettings into
    ''' its Panel1, and checks the guide video that section loads.
    ''' </summary>
    <Fact>
    Public Sub WindowsMediaPlayerSectionLoadsTheGuide()
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Do(Sub() RunningProgram.Click(main.BunifuImageButton1))
            program.Do(Sub() RunningProgram.Click(RunningProgram.Page(Of Global.DrabeLor.Impostazioni)(main).BunifuThinButton21))
            program.Do(Sub()
                           Dim section = RunningProgram.Page(Of Global.DrabeLor.WindowsMediaPlayerSettings)(RunningProgram.Page(Of Global.DrabeLor.Impostazioni)(main).Panel1)
                           Assert.True(section.Visible)
                           ' The URL is Application.StartupPath joined with a forward slash, and
                           ' File.Exists then requires howto.mp4 to sit beside the program.
                           Assert.Equal(Application.StartupPath & "/howto.mp4", section.MediaGuida.URL)
                           Assert.True(IO.File.Exists(section.MediaGuida.URL))
                       End Sub)
        End Using
    End Sub
End Class
