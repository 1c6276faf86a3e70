''' <summary>
''' Adds, subtracts, multiplies or divides two fractions typed as four whole numbers. Each operation
''' button passes its symbol to one shared routine. That routine builds the raw result, rejects bad
''' input, reduces by the greatest common divisor, moves any sign to the numerator and shows the
''' fraction and its decimal value.
''' </summary>
Public Class labo_fraz

    ''' <summary>
    ''' Greatest common divisor, by Euclid's algorithm.
    ''' </summary>
    Private Function mcd(ByVal a As Double, ByVal b As Double) As Double
        ' Euclid's loop needs no ordering of the arguments, because a smaller a is simply swapped
        ' on the first pass. For example, mcd(12, 18) goes 18,12 then 12,6 then 6,0 and returns 6.
        Dim resto As Double
        Do While b <> 0
            resto = a Mod b
            a = b
            b = resto
        Loop
        Return a
    End Function

    Private Sub calcola(ByVal operazione As String)
        If tnum1.Text = "" Or tden1.Text = "" Or tnum2.Text = "" Or tden2.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tnum1.Text) Or Not IsNumeric(tden1.Text) Or _
           Not IsNumeric(tnum2.Text) Or Not IsNumeric(tden2.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", _
                   MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Dim n1 As Double = Val(tnum1.Text)
        Dim d1 As Double = Val(tden1.Text)
        Dim n2 As Double = Val(tnum2.Text)
        Dim d2 As Double = Val(tden2.Text)
        Dim num, den As Double
        ' Cross-multiplication with no early reduction: 1/2 + 1/3 gives 5/6. Division multiplies
        ' by the reciprocal, so 1/2 : 3/4 gives 4/6 before reduction.
        Select Case operazione
            Case "+"
                num = n1 * d2 + n2 * d1
                den = d1 * d2
            Case "-"
                num = n1 * d2 - n2 * d1
                den = d1 * d2
            Case "x"
                num = n1 * n2
                den = d1 * d2
            Case ":"
                num = n1 * d2
                den = d1 * n2
        End Select
        ' den is 0 when a denominator is 0, or when dividing by a fraction worth 0.
        If den = 0 Or n1 <> Fix(n1) Or d1 <> Fix(d1) Or n2 <> Fix(n2) Or d2 <> Fix(d2) Then
            MsgBox("Attention. There is a mistake with a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' Absolute values keep the divisor positive, so 4/6 becomes 2/3. A zero numerator such as
        ' 0/5 becomes 0/1, since mcd(0, 5) returns 5.
        Dim divisore As Double = mcd(Math.Abs(num), Math.Abs(den))
        num = num / divisore
        den = den / divisore
        ' The sign moves to the numerator, so 1/-2 is shown as -1 / 2.
        If den < 0 Then
            num = -num
            den = -den
        End If
        lrisultato.Text = num & " / " & den
        ldecimale.Text = num / den
    End Sub

    Private Sub csomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csomma.Click
        calcola("+")
    End Sub

    Private Sub cdifferenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdifferenza.Click
        calcola("-")
    End Sub

    Private Sub cper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cper.Click
        calcola("x")
    End Sub

    Private Sub cdivisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdivisione.Click
        calcola(":")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
