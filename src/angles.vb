''' <summary>
''' Converts an angle between degrees and radians in either direction. Each button reads one text
''' box, checks that it is not empty and is numeric, and writes the result into the other box, so
''' the two boxes serve as both input and output.
''' </summary>
Public Class angles

    Private Sub cgradirad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cgradirad.Click
        If tgradi.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tgradi.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' Degrees times pi over 180, so 180 gives about 3.14159. The Double becomes text when it
        ' is assigned to the box.
        tradianti.Text = Val(tgradi.Text) * Math.PI / 180
    End Sub

    Private Sub cradgradi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cradgradi.Click
        If tradianti.Text = "" Then
            MsgBox("Attention. One or more text cases don't contain a value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        If Not IsNumeric(tradianti.Text) Then
            MsgBox("Attention. One or more text cases do not contain a numerical value. Please insert a numerical value.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        ' The inverse factor, 180 over pi, so 1 radian gives about 57.2958.
        tgradi.Text = Val(tradianti.Text) * 180 / Math.PI
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
