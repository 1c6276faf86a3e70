''' <summary>
''' A single-window calculator form whose one text box, tuno, serves both as input and display. The
''' operator buttons, or the matching keys typed into the box, save the box's number in a, store the
''' operation's name in operazione and clear the box. The equals button then reads the second number
''' into b and writes the result back. The divide-by-ten, hundred and thousand, square and
''' square-root buttons act on the box's value at once. Every handler first runs punto so that a
''' decimal comma becomes a point before Val reads the text.
''' </summary>
Public Class simple
    Dim stato, shift, angle As Boolean
    Dim scelta As MsgBoxResult
    Dim mode As Byte
    Dim cont, cont2, n1, second As Long
    ''' <summary>
    ''' operazione holds one of four names set by the operator buttons: "somma", "sottrazione",
    ''' "moltiplicazione" or "divisione". cuguale matches these exact strings, so a new name must be
    ''' added in both places.
    ''' </summary>
    Dim operazione, stringa, stringa2, tipo As String
    ''' <summary>
    ''' a holds the first operand between an operator click and equals, and b the second. The
    ''' one-step buttons also write a.
    ''' </summary>
    Dim a, b, c, n, d, m, m2 As Double
    ''' <summary>
    ''' Val reads only a point as the decimal separator and stops at a comma. IsNumeric and the
    ''' Double-to-String results written back follow the current culture, so this rewrites the box's
    ''' first comma as a point. Text of length 0 or 1 is left as it is.
    ''' </summary>
    Public Sub punto()
        Dim testo As String
        testo = tuno.Text
        n = Len(testo)
        If n > 1 Then
            ' The loop tests positions 1 through n-1. It stops as soon as cont equals n, before
            ' position n is tested.
            cont = 1
            Do
                Dim stringa1, stringa2, stringa3 As String
                ' This is the text before position cont. On the first pass it is Mid(testo, 1, 0),
                ' which is empty.
                stringa1 = Mid(testo, 1, cont - 1)
                stringa2 = Mid(testo, cont, 1)
                If stringa2 = "," Then
                    ' Example "3,5": n=3, and the comma is found at cont=2, giving "3" & "." &
                    ' Mid(testo, 3, 1), which is "3.5". The length n-cont takes exactly the rest
                    ' of the text.
                    stringa3 = stringa1 & "." & Mid(testo, cont + 1, n - cont)
                    tuno.Text = stringa3
                    Exit Do
                End If
                cont = cont + 1
            Loop Until cont = n
        End If
    End Sub
    Private Sub AdvancedCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedCalculatorToolStripMenuItem.Click
        ' The index form is shown before this form closes.
        index.Show()
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub csomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csomma.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            ' Val never throws. The IsNumeric check above and punto make sure it reads the whole
            ' number and not just a prefix.
            a = Val(tuno.Text)
            ' The box is cleared so the second operand can be typed. The first value now lives
            ' only in a.
            tuno.Text = ""
            operazione = "somma"
            tuno.Focus()
        End If

    End Sub

    Private Sub cdifferenza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdifferenza.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "sottrazione"
            tuno.Focus()
        End If

    End Sub

    Private Sub simple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        tuno.Focus()
    End Sub

    Private Sub cdivisione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdivisione.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "divisione"
            tuno.Focus()
        End If

    End Sub

    Private Sub cper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cper.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = ""
            operazione = "moltiplicazione"
            tuno.Focus()
        End If

    End Sub

    ''' <summary>
    ''' When no operator has been chosen, operazione matches no case. In that case the box is just
    ''' cleared and nothing is written back.
    ''' </summary>
    Private Sub cuguale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuguale.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            b = Val(tuno.Text)
            tuno.Text = ""
            Select Case operazione
                Case "somma"
                    ' Assigning a Double to Text converts it to a string in the current culture,
                    ' so the result may contain a comma. punto converts it again if the result is
                    ' used as the next operand.
                    tuno.Text = a + b
                Case "sottrazione"
                    tuno.Text = a - b
                Case "moltiplicazione"
                    tuno.Text = a * b
                Case "divisione"
                    ' With Double division, b = 0 gives Infinity, or NaN when a is also 0. No
                    ' exception is raised.
                    tuno.Text = a / b
            End Select
        End If

    End Sub

    Private Sub cdieci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdieci.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            ' This divides by 10 in place, without touching operazione. It does store the parsed
            ' value in a, the same field that holds a pending first operand.
            tuno.Text = a / 10
        End If

    End Sub

    Private Sub cquadrato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cquadrato.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            ' Example: 1,5 becomes 1.5 after punto, and 1.5 * 1.5 writes 2.25.
            tuno.Text = a * a
        End If

    End Sub

    Private Sub crad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crad.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert an valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            ' Math.Sqrt returns NaN for a negative a, and that NaN is written to the box as text.
            tuno.Text = Math.Sqrt(a)
        End If

    End Sub

    Private Sub ccento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccento.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = a / 100
        End If

    End Sub

    Private Sub cmille_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmille.Click
        If tuno.Text = "" Then
            MsgBox("Attention. The text case is empty. Please insert a value.", vbExclamation, "Error")
        ElseIf IsNumeric(tuno.Text) = False Then
            MsgBox("The value in the text case is not valid. Please insert a valid value.", vbExclamation, "Error")
        Else
            punto()
            a = Val(tuno.Text)
            tuno.Text = a / 1000
        End If

    End Sub

    Private Sub tuno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tuno.KeyPress
        ' KeyPress fires before the character reaches the box, so the button handler reads the
        ' number without the operator symbol. Clearing KeyChar afterwards keeps the symbol out of
        ' the box. A minus typed in the empty box is the sign of a negative number, and goes in.
        If e.KeyChar = "+" Then
            csomma.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "-" And tuno.Text <> "" Then
            cdifferenza.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "x" Or e.KeyChar = "*" Then
            cper.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = ":" Or e.KeyChar = "/" Or e.KeyChar = "\" Then
            cdivisione.PerformClick()
            e.KeyChar = ""
        ElseIf e.KeyChar = "=" Then
            cuguale.PerformClick()
            e.KeyChar = ""
        End If
    End Sub
End Class
