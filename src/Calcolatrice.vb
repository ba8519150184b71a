''' <summary>
''' Runs a four-function whole-number calculator form: digit buttons append to the Numeri text box,
''' and operator buttons apply the operator chosen earlier. Each operator click first calls calcolo,
''' which folds the typed number into the running total with the pending operator and clears the
''' display, then stores the new operator for the next number. Equals does the same, but it shows
''' the total and leaves no operator pending; cancel resets everything.
''' </summary>
Public Class Calcolatrice
    ''' <summary>
    ''' Running total, kept as a whole number between clicks.
    ''' </summary>
    Dim risultato As Long = 0
    ''' <summary>
    ''' Operator waiting for its right-hand number; it is Nothing at start and "" after equals or
    ''' cancel, and both values take the Else branch in calcolo.
    ''' </summary>
    Dim operazione As String

    Private Sub calcolo()

        Try
            ' The operator applied is the one chosen before the current number was typed, and an
            ' empty display reads as 0 through Val.
            If operazione = "+" Then
                risultato = risultato + Val(Numeri.Text)
            ElseIf operazione = "-" Then
                risultato = risultato - Val(Numeri.Text)
            ElseIf operazione = "*" Then
                risultato = risultato * Val(Numeri.Text)
            ElseIf operazione = "/" Then
                ' Val returns a Double, and storing it in the Long rounds to the nearest even
                ' value, so 7 / 2 gives 4 and 5 / 2 gives 2.
                risultato = risultato / Val(Numeri.Text)
            Else
                ' With no operator pending, the typed number replaces the total: pressing 7 then +
                ' stores 7, and then 3 and = gives 10.
                risultato = Val(Numeri.Text)
            End If
        Catch ex As OverflowException
            ' A division by zero, or a result beyond the Long range, has no value to store.
            MsgBox("Impossibile calcolare il risultato", MsgBoxStyle.Exclamation)
            risultato = 0
        End Try
        ' Clearing lets the next digits start a fresh number.
        Numeri.Text = ""

    End Sub

    Private Sub Uno_Click(sender As Object, e As EventArgs) Handles Uno.Click
        Numeri.Text = Numeri.Text & "1"
    End Sub

    Private Sub Calcolatrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Numeri.ForeColor = Color.FromArgb(255, 128, 0)
    End Sub

    Private Sub Due_Click(sender As Object, e As EventArgs) Handles Due.Click
        Numeri.Text = Numeri.Text & "2"
    End Sub

    Private Sub tre_Click(sender As Object, e As EventArgs) Handles tre.Click
        Numeri.Text = Numeri.Text & "3"
    End Sub

    Private Sub quattro_Click(sender As Object, e As EventArgs) Handles quattro.Click
        Numeri.Text = Numeri.Text & "4"
    End Sub

    Private Sub cinque_Click(sender As Object, e As EventArgs) Handles cinque.Click
        Numeri.Text = Numeri.Text & "5"
    End Sub

    Private Sub sei_Click(sender As Object, e As EventArgs) Handles sei.Click
        Numeri.Text = Numeri.Text & "6"
    End Sub

    Private Sub sette_Click(sender As Object, e As EventArgs) Handles sette.Click
        Numeri.Text = Numeri.Text & "7"
    End Sub

    Private Sub otto_Click(sender As Object, e As EventArgs) Handles otto.Click
        Numeri.Text = Numeri.Text & "8"
    End Sub

    Private Sub nove_Click(sender As Object, e As EventArgs) Handles nove.Click
        Numeri.Text = Numeri.Text & "9"
    End Sub

    Private Sub zero_Click(sender As Object, e As EventArgs) Handles zero.Click
        Numeri.Text = Numeri.Text & "0"
    End Sub

    Private Sub Piu_Click(sender As Object, e As EventArgs) Handles Piu.Click
        calcolo()
        operazione = "+"
    End Sub

    Private Sub meno_Click(sender As Object, e As EventArgs) Handles meno.Click
        calcolo()
        operazione = "-"
    End Sub

    Private Sub per_Click(sender As Object, e As EventArgs) Handles per.Click
        calcolo()
        operazione = "*"
    End Sub

    Private Sub diviso_Click(sender As Object, e As EventArgs) Handles diviso.Click
        calcolo()
        operazione = "/"
    End Sub

    Private Sub Uguale_Click(sender As Object, e As EventArgs) Handles Uguale.Click
        calcolo()
        ' The total is shown as text, so digits typed afterwards append to it, and the next
        ' operator takes the whole shown number as a new total.
        Numeri.Text = risultato
        operazione = ""
    End Sub

    Private Sub cancella_Click(sender As Object, e As EventArgs) Handles cancella.Click
        operazione = ""
        risultato = 0
        Numeri.Text = ""
    End Sub

    Private Sub BunifuThinButton21_Click(sender As Object, e As EventArgs) Handles BunifuThinButton21.Click

        ' The script path is built from the folder of the running executable.
        Process.Start(Application.StartupPath & "\CalcolatriceDecimale.vbs")

    End Sub

End Class
