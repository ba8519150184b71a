' Calcoli decimali: the decimal counterpart of DrabeLor's integer calculator, which its
' "Calcoli Decimali" button opens with Windows Script Host. It asks for the first number, the
' operation and the second number, and shows the result with its decimals. An empty answer, or
' Annulla, ends it.
Option Explicit
Const Titolo = "Calcoli decimali"
Dim primo, operazione, secondo, risultato

primo = InputBox("Primo numero:", Titolo)
If primo = "" Then WScript.Quit
operazione = InputBox("Operazione (+ - * /):", Titolo)
If operazione = "" Then WScript.Quit
secondo = InputBox("Secondo numero:", Titolo)
If secondo = "" Then WScript.Quit

Select Case operazione
    Case "+"
        risultato = CDbl(primo) + CDbl(secondo)
    Case "-"
        risultato = CDbl(primo) - CDbl(secondo)
    Case "*"
        risultato = CDbl(primo) * CDbl(secondo)
    Case "/"
        risultato = CDbl(primo) / CDbl(secondo)
    Case Else
        MsgBox "Operazione non valida: " & operazione, vbExclamation, Titolo
        WScript.Quit
End Select
MsgBox primo & " " & operazione & " " & secondo & " = " & risultato, vbInformation, Titolo
