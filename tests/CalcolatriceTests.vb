Public Class CalcolatriceTests
    <Fact>
    Public Sub StartShowsTheCalculatorPageInThePageArea()
        Using program As New RunningProgram()
            program.Do(Sub()
                           Dim main = program.Main
                           Assert.True(main.Visible)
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
    Public Sub KeysGiveTheResult(keys As String, result As String)
        Using program As New RunningProgram()
            program.Do(Sub()
                           Dim page = program.Main.Panel3.Controls.OfType(Of Global.DrabeLor.Calcolatrice)().Single()
                           Dim names = "0zero 1Uno 2Due 3tre 4quattro 5cinque 6sei 7sette 8otto 9nove +Piu -meno *per /diviso =Uguale Ccancella".Split(" "c)
                           For Each key In keys
                               Dim name = names.Single(Function(n) n(0) = key).Substring(1)
                               CType(page.Controls(name), Button).PerformClick()
                           Next
                           Assert.Equal(result, page.Numeri.Text)
                       End Sub)
        End Using
    End Sub
End Class
