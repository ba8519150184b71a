''' <summary>
''' Each test starts a fresh RunningProgram. One test checks that the program starts on the
''' calculator page in Panel3 with Calc_bt highlighted. The other clicks key sequences on that page
''' and compares what Numeri then shows. While keys are clicked, a timer on the UI thread closes and
''' counts every modal form, so a warning box from the page neither blocks the clicks nor goes
''' unnoticed.
''' </summary>
Public Class CalcolatriceTests
    <Fact>
    Public Sub StartShowsTheCalculatorPageInThePageArea()
        Using program As New RunningProgram()
            program.Do(Sub()
                           Dim main = program.Main
                           Assert.True(main.Visible)
                           ' Assert.Single fails if Panel3 holds no calculator page or more than
                           ' one.
                           Dim page = Assert.Single(main.Panel3.Controls.OfType(Of Global.DrabeLor.Calcolatrice)())
                           Assert.True(page.Visible)
                           Assert.Equal(RunningProgram.Highlight, main.Calc_bt.BackColor)
                       End Sub)
        End Using
    End Sub

    ''' <summary>Each key of a sequence is clicked on the page that the main form shows.</summary>
    <Theory>
    <InlineData("2+3*4=", "20")>
    <InlineData("9-12=", "-3")>
    <InlineData("7/2=", "4")>
    <InlineData("5/2=", "2")>
    <InlineData("5*=", "0")>
    <InlineData("7+C2=", "2")>
    <InlineData("99999*99999=", "9999800001")>
    <InlineData("5/0=", "0", True)>
    <InlineData("99999999999999999999=", "0", True)>
    Public Sub KeysGiveTheResult(keys As String, result As String, Optional warned As Boolean = False)
        Using program As New RunningProgram()
            program.Do(Sub()
                           Dim page = program.Main.Panel3.Controls.OfType(Of Global.DrabeLor.Calcolatrice)().Single()
                           Dim warnings = 0
                           Dim answer As New Windows.Forms.Timer With {.Interval = 300}
                           AddHandler answer.Tick, Sub()
                                                       ' A modal box runs its own message loop, which still
                                                       ' dispatches this timer's ticks; ToList copies the
                                                       ' list first because closing a form removes it from
                                                       ' OpenForms.
                                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(open) open.Modal).ToList()
                                                           warnings += 1
                                                           box.Close()
                                                       Next
                                                   End Sub
                           answer.Start()
                           ' Each entry is a key character followed by the name of the page's
                           ' button for it, so "+Piu" maps + to the control named Piu.
                           Dim names = "0zero 1Uno 2Due 3tre 4quattro 5cinque 6sei 7sette 8otto 9nove +Piu -meno *per /diviso =Uguale Ccancella".Split(" "c)
                           For Each key In keys
                               Dim name = names.Single(Function(n) n(0) = key).Substring(1)
                               ' Controls(name) looks only among the page's direct children, and
                               ' the cast fails if no such button is there.
                               CType(page.Controls(name), Button).PerformClick()
                           Next
                           answer.Dispose()
                           ' The expected results follow the keys left to right with no precedence
                           ' and round halves to even: 2+3*4 is (2+3)*4 = 20, 7/2 = 3.5 gives 4
                           ' and 5/2 = 2.5 gives 2; C drops the pending 7+, so 7+C2= ends at 2.
                           Assert.Equal(result, page.Numeri.Text)
                           ' Only division by zero and the twenty-digit entry expect a warning,
                           ' and both leave 0 shown.
                           Assert.Equal(warned, warnings > 0)
                       End Sub)
        End Using
    End Sub
End Class
