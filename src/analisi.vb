''' <summary>
''' Checks that the typed value is a positive whole number, lists every divisor by trial division
''' and reports whether the number is prime. The menu's Exit item closes the window.
''' </summary>
Public Class analisi

    Private Sub canalizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canalizza.Click
        If tnumero.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tnumero.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' Val runs only after the empty and IsNumeric checks pass. Values below 1 or with a
        ' fractional part are rejected next, so the loop below always makes at least one pass.
        Dim numero As Double = Val(tnumero.Text)
        If numero < 1 Or numero <> Fix(numero) Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Dim divisori As String = ""
        Dim quanti As Long = 0
        ' Trial division from 1 up to the number itself. For 6 the divisors are 1 2 3 6, so quanti
        ' is 4 and 6 is not prime. For 1 only 1 divides, so quanti is 1 and 1 is reported as not
        ' prime.
        For i As Long = 1 To numero
            If numero Mod i = 0 Then
                divisori = divisori & i & " "
                quanti += 1
            End If
        Next
        ' A prime number has exactly two divisors, 1 and itself.
        If quanti = 2 Then
            lprimo.Text = numero & " is a prime number."
        Else
            lprimo.Text = numero & " is not a prime number."
        End If
        ldivisori.Text = "Divisors: " & divisori
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
