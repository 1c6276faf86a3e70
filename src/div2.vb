''' <summary>
''' Divides one whole number by another and shows the quotient and the remainder. Input that is
''' empty, not numeric, fractional, or has a zero divisor is rejected with a message first.
''' </summary>
Public Class div2

    Private Sub cdividi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdividi.Click
        If tdividendo.Text = "" Or tdivisore.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tdividendo.Text) Or Not IsNumeric(tdivisore.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Dim dividendo As Double = Val(tdividendo.Text)
        Dim divisore As Double = Val(tdivisore.Text)
        If divisore = 0 Or dividendo <> Fix(dividendo) Or divisore <> Fix(divisore) Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' Fix truncates toward zero and Mod keeps the dividend's sign. So 7 and 2 give 3 and 1,
        ' while -7 and 2 give -3 and -1.
        lquoziente.Text = "Quotient: " & Fix(dividendo / divisore)
        lresto.Text = "Remainder: " & (dividendo Mod divisore)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
