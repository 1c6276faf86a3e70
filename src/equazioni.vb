''' <summary>
''' Solves a x² + b x + c = 0 for three typed coefficients. When a is 0 it falls back to the
''' first-degree case. Otherwise the sign of the discriminant chooses between no real roots, one
''' double root and two distinct roots.
''' </summary>
Public Class equazioni

    Private Sub crisolvi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crisolvi.Click
        If ta.Text = "" Or tb.Text = "" Or tc.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(ta.Text) Or Not IsNumeric(tb.Text) Or Not IsNumeric(tc.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Dim a As Double = Val(ta.Text)
        Dim b As Double = Val(tb.Text)
        Dim c As Double = Val(tc.Text)
        If a = 0 Then
            ' First degree: b x + c = 0.
            If b = 0 Then
                ' With a and b both 0 the equation reduces to c = 0. That holds for every x when c
                ' is 0 and for no x otherwise.
                If c = 0 Then
                    lrisultato.Text = "The equation is indeterminate."
                Else
                    lrisultato.Text = "The equation is impossible."
                End If
            Else
                lrisultato.Text = "x = " & (-c / b)
            End If
            Exit Sub
        End If
        ' For a=1, b=-3, c=2 the discriminant is 9 - 8 = 1, so x1 = (3 - 1) / 2 = 1 and x2 = (3 +
        ' 1) / 2 = 2.
        Dim delta As Double = b * b - 4 * a * c
        If delta < 0 Then
            lrisultato.Text = "There are no real solutions."
        ElseIf delta = 0 Then
            lrisultato.Text = "x = " & (-b / (2 * a))
        Else
            lrisultato.Text = "x1 = " & ((-b - Math.Sqrt(delta)) / (2 * a)) & "   x2 = " & ((-b + Math.Sqrt(delta)) / (2 * a))
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
